<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Druckvorschau
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Druckvorschau))
        Me.Form2 = New C1.Win.C1Preview.C1PrintPreviewControl
        Me.doc = New C1.C1Preview.C1PrintDocument
        CType(Me.Form2.PreviewPane, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Form2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Form2
        '
        Me.Form2.AvailablePreviewActions = CType(1114636302, C1.Win.C1Preview.C1PreviewActionFlags)
        Me.Form2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Form2.Location = New System.Drawing.Point(0, 0)
        Me.Form2.Name = "Form2"
        Me.Form2.NavigationPanelVisible = False
        Me.Form2.PreviewOutlineView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Form2.PreviewOutlineView.Location = New System.Drawing.Point(0, 0)
        Me.Form2.PreviewOutlineView.Name = "OutlineView"
        Me.Form2.PreviewOutlineView.Size = New System.Drawing.Size(165, 427)
        Me.Form2.PreviewOutlineView.TabIndex = 0
        Me.Form2.PreviewPane.Document = Me.doc
        Me.Form2.PreviewPane.ExportOptions.Content = New C1.Win.C1Preview.ExporterOptions() {New C1.Win.C1Preview.ExporterOptions("C1dExportProvider", "", False, False, False), New C1.Win.C1Preview.ExporterOptions("RtfExportProvider", "C1.C1Preview.Export.RtfOptionsForm", False, True, True), New C1.Win.C1Preview.ExporterOptions("EmfExportProvider", "C1.C1Preview.Export.EmfOptionsForm", False, True, True), New C1.Win.C1Preview.ExporterOptions("TiffExportProvider", "C1.C1Preview.Export.ImagesOptionsForm", False, True, True), New C1.Win.C1Preview.ExporterOptions("PngExportProvider", "C1.C1Preview.Export.ImagesOptionsForm", False, True, True), New C1.Win.C1Preview.ExporterOptions("JpegExportProvider", "C1.C1Preview.Export.ImagesOptionsForm", False, True, True), New C1.Win.C1Preview.ExporterOptions("GifExportProvider", "C1.C1Preview.Export.ImagesOptionsForm", False, True, True), New C1.Win.C1Preview.ExporterOptions("BmpExportProvider", "C1.C1Preview.Export.ImagesOptionsForm", False, True, True)}
        Me.Form2.PreviewPane.IntegrateExternalTools = True
        Me.Form2.PreviewPane.ShowRulers = CType(0, C1.Win.C1Preview.ShowRulersFlags)
        Me.Form2.PreviewPane.TabIndex = 0
        Me.Form2.PreviewPane.ToolTip.ToolTipTitle = "Seite einrichten"
        Me.Form2.PreviewTextSearchPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.Form2.PreviewTextSearchPanel.Location = New System.Drawing.Point(550, 0)
        Me.Form2.PreviewTextSearchPanel.MinimumSize = New System.Drawing.Size(180, 240)
        Me.Form2.PreviewTextSearchPanel.Name = "PreviewTextSearchPanel"
        Me.Form2.PreviewTextSearchPanel.Size = New System.Drawing.Size(180, 453)
        Me.Form2.PreviewTextSearchPanel.TabIndex = 0
        Me.Form2.PreviewTextSearchPanel.Visible = False
        Me.Form2.PreviewThumbnailView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Form2.PreviewThumbnailView.HideSelection = False
        Me.Form2.PreviewThumbnailView.Location = New System.Drawing.Point(0, 0)
        Me.Form2.PreviewThumbnailView.Name = "ThumbnailView"
        Me.Form2.PreviewThumbnailView.OwnerDraw = True
        Me.Form2.PreviewThumbnailView.Size = New System.Drawing.Size(165, 427)
        Me.Form2.PreviewThumbnailView.TabIndex = 0
        Me.Form2.PreviewThumbnailView.ThumbnailSize = New System.Drawing.Size(96, 96)
        Me.Form2.PreviewThumbnailView.UseImageAsThumbnail = False
        Me.Form2.Size = New System.Drawing.Size(612, 457)
        Me.Form2.StatusBarVisible = False
        Me.Form2.TabIndex = 4
        Me.Form2.Text = "C1PrintPreviewControl1"
        Me.Form2.ToolBars.File.PageSetup.Image = CType(resources.GetObject("Form2.ToolBars.File.PageSetup.Image"), System.Drawing.Image)
        Me.Form2.ToolBars.File.PageSetup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Form2.ToolBars.File.PageSetup.Name = "btnPageSetup"
        Me.Form2.ToolBars.File.PageSetup.Size = New System.Drawing.Size(23, 22)
        Me.Form2.ToolBars.File.PageSetup.Tag = "C1PreviewActionEnum.PageSetup"
        Me.Form2.ToolBars.File.PageSetup.ToolTipText = "Seite einrichten"
        Me.Form2.ToolBars.File.Print.Image = CType(resources.GetObject("Form2.ToolBars.File.Print.Image"), System.Drawing.Image)
        Me.Form2.ToolBars.File.Print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Form2.ToolBars.File.Print.Name = "btnPrint"
        Me.Form2.ToolBars.File.Print.Size = New System.Drawing.Size(23, 22)
        Me.Form2.ToolBars.File.Print.Tag = "C1PreviewActionEnum.Print"
        Me.Form2.ToolBars.File.Print.ToolTipText = "Drucken"
        Me.Form2.ToolBars.File.Save.Image = CType(resources.GetObject("Form2.ToolBars.File.Save.Image"), System.Drawing.Image)
        Me.Form2.ToolBars.File.Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Form2.ToolBars.File.Save.Name = "btnFileSave"
        Me.Form2.ToolBars.File.Save.Size = New System.Drawing.Size(23, 22)
        Me.Form2.ToolBars.File.Save.Tag = "C1PreviewActionEnum.FileSave"
        Me.Form2.ToolBars.File.Save.ToolTipText = "Export"
        Me.Form2.ToolBars.Text.Find.Image = CType(resources.GetObject("Form2.ToolBars.Text.Find.Image"), System.Drawing.Image)
        Me.Form2.ToolBars.Text.Find.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Form2.ToolBars.Text.Find.Name = "btnFind"
        Me.Form2.ToolBars.Text.Find.Size = New System.Drawing.Size(23, 22)
        Me.Form2.ToolBars.Text.Find.Tag = "C1PreviewActionEnum.Find"
        Me.Form2.ToolBars.Text.Find.ToolTipText = "Textsuche"
        Me.Form2.ToolBars.Text.SelectText.Image = CType(resources.GetObject("Form2.ToolBars.Text.SelectText.Image"), System.Drawing.Image)
        Me.Form2.ToolBars.Text.SelectText.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Form2.ToolBars.Text.SelectText.Name = "btnSelectTextTool"
        Me.Form2.ToolBars.Text.SelectText.Size = New System.Drawing.Size(23, 22)
        Me.Form2.ToolBars.Text.SelectText.Tag = "C1PreviewActionEnum.SelectTextTool"
        Me.Form2.ToolBars.Text.SelectText.ToolTipText = "Textsuche"
        Me.Form2.ToolBars.Text.SelectText.Visible = False
        Me.Form2.ToolBars.Zoom.ZoomTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Form2.ToolBars.Zoom.ZoomInTool, Me.Form2.ToolBars.Zoom.ZoomOutTool})
        Me.Form2.ToolBars.Zoom.ZoomTool.Image = CType(resources.GetObject("Form2.ToolBars.Zoom.ZoomTool.Image"), System.Drawing.Image)
        Me.Form2.ToolBars.Zoom.ZoomTool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Form2.ToolBars.Zoom.ZoomTool.Name = "btnZoomTool"
        Me.Form2.ToolBars.Zoom.ZoomTool.Size = New System.Drawing.Size(32, 22)
        Me.Form2.ToolBars.Zoom.ZoomTool.Tag = "C1PreviewActionEnum.ZoomInTool"
        Me.Form2.ToolBars.Zoom.ZoomTool.ToolTipText = "Zoom im Text"
        Me.Form2.ToolBars.Zoom.ZoomTool.Visible = False
        '
        'Druckvorschau
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(612, 457)
        Me.Controls.Add(Me.Form2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Druckvorschau"
        Me.Text = "Druckvorschau"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Form2.PreviewPane, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Form2.ResumeLayout(False)
        Me.Form2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Form2 As C1.Win.C1Preview.C1PrintPreviewControl
    Friend WithEvents doc As C1.C1Preview.C1PrintDocument
End Class
