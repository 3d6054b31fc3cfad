Imports System.data.sqlclient
Imports System.IO
Imports RTReportValue.ReportValue
Imports SytaVan.Global

Partial Public Class FRM__ISTP
    Inherits FRM__CHIL


#Region "Inizializza componenti"
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM__ISTP))
        Me.lbPz_Titstam.Location = New System.Drawing.Point(5, 31)
        Me.lbPz_Titstam.Name = "lbPz_Titstam"
        Me.lbPz_Titstam.NTSDbField = ""
        Me.lbPz_Titstam.Size = New System.Drawing.Size(36, 13)
        Me.lbPz_Titstam.TabIndex = 15
        Me.lbPz_Titstam.Text = "Titolo "
        Me.lbPz_Titstam.Tooltip = ""
        Me.lbPz_Titstam.UseMnemonic = false
        Me.lbPz_Codform.AutoSize = true
        Me.lbPz_Codform.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Codform.Location = New System.Drawing.Point(5, 10)
        Me.lbPz_Codform.Name = "lbPz_Codform"
        Me.lbPz_Codform.NTSDbField = ""
        Me.lbPz_Codform.Size = New System.Drawing.Size(97, 13)
        Me.lbPz_Codform.TabIndex = 14
        Me.lbPz_Codform.Text = "Formato di Stampa"
        Me.lbPz_Codform.Tooltip = ""
        Me.lbPz_Codform.UseMnemonic = false
        Me.NtsBarManager1.AllowCustomization = false
        Me.NtsBarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.tlbMain})
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlTop)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlRight)
        Me.NtsBarManager1.Form = Me
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbNuovo, Me.tlbDuplica, Me.tlbSalva, Me.tlbRipristina, Me.tlbCancella, Me.tlbZoom, Me.tlbPrimo, Me.tlbPrecedente, Me.tlbSuccessivo, Me.tlbUltimo, Me.tlbGuida, Me.tlbEsci, Me.tlbAccessi})
        Me.NtsBarManager1.MaxItemId = 13
        Me.tlbMain.BarName = "tlbMain"
        Me.tlbMain.DockCol = 0
        Me.tlbMain.DockRow = 0
        Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbNuovo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbDuplica), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalva), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRipristina), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbCancella), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbZoom), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbAccessi, true), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbPrimo, true), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbPrecedente), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSuccessivo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbUltimo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, true), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci)})
        Me.tlbMain.OptionsBar.AllowQuickCustomization = false
        Me.tlbMain.OptionsBar.DisableClose = true
        Me.tlbMain.OptionsBar.DrawDragBorder = false
        Me.tlbMain.OptionsBar.UseWholeRow = true
        Me.tlbMain.Text = "tlbMain"
        Me.tlbNuovo.Caption = "Nuovo"
        Me.tlbNuovo.Glyph = CType(resources.GetObject("tlbNuovo.Glyph"),System.Drawing.Image)
        Me.tlbNuovo.Id = 0
        Me.tlbNuovo.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.F2))
        Me.tlbNuovo.Name = "tlbNuovo"
        Me.tlbNuovo.Visible = true
        Me.tlbDuplica.Caption = "Duplica"
        Me.tlbDuplica.Glyph = CType(resources.GetObject("tlbDuplica.Glyph"),System.Drawing.Image)
        Me.tlbDuplica.Id = 1
        Me.tlbDuplica.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D))
        Me.tlbDuplica.Name = "tlbDuplica"
        Me.tlbDuplica.Visible = true
        Me.tlbSalva.Caption = "Salva"
        Me.tlbSalva.Glyph = CType(resources.GetObject("tlbSalva.Glyph"),System.Drawing.Image)
        Me.tlbSalva.Id = 2
        Me.tlbSalva.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.F9))
        Me.tlbSalva.Name = "tlbSalva"
        Me.tlbSalva.Visible = true
        Me.tlbRipristina.Caption = "Ripristina"
        Me.tlbRipristina.Glyph = CType(resources.GetObject("tlbRipristina.Glyph"),System.Drawing.Image)
        Me.tlbRipristina.Id = 3
        Me.tlbRipristina.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.F8))
        Me.tlbRipristina.Name = "tlbRipristina"
        Me.tlbRipristina.Visible = true
        Me.tlbCancella.Caption = "Cancella"
        Me.tlbCancella.Glyph = CType(resources.GetObject("tlbCancella.Glyph"),System.Drawing.Image)
        Me.tlbCancella.Id = 4
        Me.tlbCancella.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.F4))
        Me.tlbCancella.Name = "tlbCancella"
        Me.tlbCancella.Visible = true
        Me.tlbZoom.Caption = "Zoom"
        Me.tlbZoom.Glyph = CType(resources.GetObject("tlbZoom.Glyph"),System.Drawing.Image)
        Me.tlbZoom.Id = 5
        Me.tlbZoom.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.F5))
        Me.tlbZoom.Name = "tlbZoom"
        Me.tlbZoom.Visible = true
        Me.tlbAccessi.Caption = "Accessi per operatore"
        Me.tlbAccessi.Glyph = CType(resources.GetObject("tlbAccessi.Glyph"),System.Drawing.Image)
        Me.tlbAccessi.Id = 12
        Me.tlbAccessi.Name = "tlbAccessi"
        Me.tlbAccessi.Visible = true
        Me.tlbPrimo.Caption = "Primo"
        Me.tlbPrimo.Glyph = CType(resources.GetObject("tlbPrimo.Glyph"),System.Drawing.Image)
        Me.tlbPrimo.Id = 6
        Me.tlbPrimo.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P))
        Me.tlbPrimo.Name = "tlbPrimo"
        Me.tlbPrimo.Visible = true
        Me.tlbPrecedente.Caption = "Precedente"
        Me.tlbPrecedente.Glyph = CType(resources.GetObject("tlbPrecedente.Glyph"),System.Drawing.Image)
        Me.tlbPrecedente.Id = 7
        Me.tlbPrecedente.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R))
        Me.tlbPrecedente.Name = "tlbPrecedente"
        Me.tlbPrecedente.Visible = true
        Me.tlbSuccessivo.Caption = "Successivo"
        Me.tlbSuccessivo.Glyph = CType(resources.GetObject("tlbSuccessivo.Glyph"),System.Drawing.Image)
        Me.tlbSuccessivo.Id = 8
        Me.tlbSuccessivo.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S))
        Me.tlbSuccessivo.Name = "tlbSuccessivo"
        Me.tlbSuccessivo.Visible = true
        Me.tlbUltimo.Caption = "Ultimo"
        Me.tlbUltimo.Glyph = CType(resources.GetObject("tlbUltimo.Glyph"),System.Drawing.Image)
        Me.tlbUltimo.Id = 9
        Me.tlbUltimo.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U))
        Me.tlbUltimo.Name = "tlbUltimo"
        Me.tlbUltimo.Visible = true
        Me.tlbGuida.Caption = "Guida"
        Me.tlbGuida.Glyph = CType(resources.GetObject("tlbGuida.Glyph"),System.Drawing.Image)
        Me.tlbGuida.Id = 10
        Me.tlbGuida.Name = "tlbGuida"
        Me.tlbGuida.Visible = true
        Me.tlbEsci.Caption = "Esci"
        Me.tlbEsci.Glyph = CType(resources.GetObject("tlbEsci.Glyph"),System.Drawing.Image)
        Me.tlbEsci.Id = 11
        Me.tlbEsci.Name = "tlbEsci"
        Me.tlbEsci.Visible = true
        Me.lbPz_xlsfile.AutoSize = true
        Me.lbPz_xlsfile.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_xlsfile.Location = New System.Drawing.Point(5, 142)
        Me.lbPz_xlsfile.Name = "lbPz_xlsfile"
        Me.lbPz_xlsfile.NTSDbField = ""
        Me.lbPz_xlsfile.Size = New System.Drawing.Size(79, 13)
        Me.lbPz_xlsfile.TabIndex = 26
        Me.lbPz_xlsfile.Text = "Nome file Excel"
        Me.lbPz_xlsfile.Tooltip = ""
        Me.lbPz_xlsfile.UseMnemonic = false
        Me.edPz_xlsfile.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_xlsfile.Location = New System.Drawing.Point(108, 139)
        Me.edPz_xlsfile.Name = "edPz_xlsfile"
        Me.edPz_xlsfile.NTSDbField = ""
        Me.edPz_xlsfile.NTSForzaVisZoom = false
        Me.edPz_xlsfile.NTSOldValue = ""
        Me.edPz_xlsfile.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_xlsfile.Properties.AppearanceDisabled.Options.UseForeColor = true
        Me.edPz_xlsfile.Properties.AutoHeight = false
        Me.edPz_xlsfile.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_xlsfile.Properties.MaxLength = 65536
        Me.edPz_xlsfile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_xlsfile.Size = New System.Drawing.Size(304, 20)
        Me.edPz_xlsfile.TabIndex = 27
        Me.lbPz_xlsfoglio.AutoSize = true
        Me.lbPz_xlsfoglio.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_xlsfoglio.Location = New System.Drawing.Point(435, 142)
        Me.lbPz_xlsfoglio.Name = "lbPz_xlsfoglio"
        Me.lbPz_xlsfoglio.NTSDbField = ""
        Me.lbPz_xlsfoglio.Size = New System.Drawing.Size(125, 13)
        Me.lbPz_xlsfoglio.TabIndex = 28
        Me.lbPz_xlsfoglio.Text = "Nome foglio nel file Excel"
        Me.lbPz_xlsfoglio.Tooltip = ""
        Me.lbPz_xlsfoglio.UseMnemonic = false
        Me.edPz_xlsfoglio.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_xlsfoglio.Location = New System.Drawing.Point(613, 139)
        Me.edPz_xlsfoglio.Name = "edPz_xlsfoglio"
        Me.edPz_xlsfoglio.NTSDbField = ""
        Me.edPz_xlsfoglio.NTSForzaVisZoom = false
        Me.edPz_xlsfoglio.NTSOldValue = ""
        Me.edPz_xlsfoglio.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_xlsfoglio.Properties.AppearanceDisabled.Options.UseForeColor = true
        Me.edPz_xlsfoglio.Properties.AutoHeight = false
        Me.edPz_xlsfoglio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_xlsfoglio.Properties.MaxLength = 65536
        Me.edPz_xlsfoglio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_xlsfoglio.Size = New System.Drawing.Size(116, 20)
        Me.edPz_xlsfoglio.TabIndex = 29
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.ClientSize = New System.Drawing.Size(738, 458)
        Me.Controls.Add(Me.pnTop)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = false
        Me.Name = "FRM__ISTP"
        Me.Text = "IMPOSTAZIONE STAMPE / VISUALIZZAZIONI PARAMETRICHE"
        CType(Me.dttSmartArt,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.pnTop,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnTop.ResumeLayout(false)
        Me.pnTop.PerformLayout
        CType(Me.fmFiltri,System.ComponentModel.ISupportInitialize).EndInit
        Me.fmFiltri.ResumeLayout(false)
        Me.fmFiltri.PerformLayout
        CType(Me.edPz_strOprel2.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tsFiltri,System.ComponentModel.ISupportInitialize).EndInit
        Me.tsFiltri.ResumeLayout(false)
        Me.SolnonexTabPage1.ResumeLayout(false)
        CType(Me.pnPag1,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnPag1.ResumeLayout(false)
        Me.pnPag1.PerformLayout
        CType(Me.edPz_Val5.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Val4.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Val3.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Val2.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Val1.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Op5.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Op4.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Op3.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Op2.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Op1.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipo5.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipo4.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipo3.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipo2.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipo1.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Column5.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Column4.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Column3.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Column2.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Column1.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descam5.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descam4.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descam3.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descam2.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descam1.Properties,System.ComponentModel.ISupportInitialize).EndInit
        Me.NtsTabPage2.ResumeLayout(false)
        CType(Me.pnPag2,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnPag2.ResumeLayout(false)
        Me.pnPag2.PerformLayout
        CType(Me.edPz_Val10.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Val9.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Val8.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Val7.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Val6.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Op10.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Op9.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Op8.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Op7.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Op6.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipo10.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipo9.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipo8.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipo7.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipo6.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Column10.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Column9.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Column8.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Column7.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Column6.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descam10.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descam9.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descam8.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descam7.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descam6.Properties,System.ComponentModel.ISupportInitialize).EndInit
        Me.NtsTabPage3.ResumeLayout(false)
        CType(Me.pnPage3,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnPage3.ResumeLayout(false)
        Me.pnPage3.PerformLayout
        CType(Me.edPz_Val15.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Val14.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Val13.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Val12.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Val11.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Op15.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Op14.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Op13.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Op12.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Op11.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipo15.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipo14.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipo13.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipo12.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipo11.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Column15.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Column14.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Column13.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Column12.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Column11.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descam15.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descam14.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descam13.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descam12.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descam11.Properties,System.ComponentModel.ISupportInitialize).EndInit
        Me.NtsTabPage4.ResumeLayout(false)
        CType(Me.NtsPanel1,System.ComponentModel.ISupportInitialize).EndInit
        Me.NtsPanel1.ResumeLayout(false)
        Me.NtsPanel1.PerformLayout
        CType(Me.edPz_Vals5.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Vals4.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Vals3.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Vals2.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Vals1.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Ops5.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Ops4.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Ops3.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Ops2.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Ops1.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipos5.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipos4.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipos3.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipos2.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cbPz_Tipos1.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Columns5.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Columns4.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Columns3.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Columns2.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Columns1.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descams5.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descams4.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descams3.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descams2.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Descams1.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_strOprel.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Sqlsql.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_maintab.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Titstam.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Nomrpt.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_Codform.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NtsBarManager1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_xlsfile.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.edPz_xlsfoglio.Properties,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub
#End Region

End Class
