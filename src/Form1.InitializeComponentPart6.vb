Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Label96
        '
        Me.Label96.Text = "Saldo gewerbestl. Hinzurechnungen./.Kürzungen"
        '
        'GSEvorGewSt
        '
        Me.GSEvorGewSt.DataType = GetType(Double)
        Me.GSEvorGewSt.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GSEvorGewSt.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GSEvorGewSt.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GSEvorGewSt.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GSEvorGewSt.EmptyAsNull = True
        Me.GSEvorGewSt.ErrorInfo.ShowErrorMessage = False
        Me.GSEvorGewSt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GSEvorGewSt.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GSEvorGewSt.Location = New System.Drawing.Point(296, 72)
        Me.GSEvorGewSt.MaxLength = 3
        Me.GSEvorGewSt.Name = "GSEvorGewSt"
        Me.GSEvorGewSt.Size = New System.Drawing.Size(85, 21)
        Me.GSEvorGewSt.TabIndex = 86
        Me.GSEvorGewSt.Tag = Nothing
        Me.GSEvorGewSt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(3, 75)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(256, 13)
        Me.Label97.TabIndex = 84
        Me.Label97.Text = "Einkünfte aus Gewerbebetrieb (vor Gewerbesteuer)"
        '
        'Nübrige
        '
        Me.Nübrige.DataType = GetType(Double)
        Me.Nübrige.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Nübrige.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Nübrige.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Nübrige.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Nübrige.EmptyAsNull = True
        Me.Nübrige.ErrorInfo.ShowErrorMessage = False
        Me.Nübrige.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nübrige.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Nübrige.Location = New System.Drawing.Point(302, 427)
        Me.Nübrige.MaxLength = 3
        Me.Nübrige.Name = "Nübrige"
        Me.Nübrige.Size = New System.Drawing.Size(85, 21)
        Me.Nübrige.TabIndex = 71
        Me.Nübrige.Tag = Nothing
        Me.Nübrige.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(9, 430)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(230, 13)
        Me.Label83.TabIndex = 64
        Me.Label83.Text = "übrige Einkünfte aus nicht selbständiger Arbeit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'NKap
        '
        Me.NKap.DataType = GetType(Double)
        Me.NKap.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.NKap.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.NKap.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.NKap.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.NKap.EmptyAsNull = True
        Me.NKap.Enabled = False
        Me.NKap.ErrorInfo.ShowErrorMessage = False
        Me.NKap.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NKap.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.NKap.Location = New System.Drawing.Point(302, 400)
        Me.NKap.MaxLength = 3
        Me.NKap.Name = "NKap"
        Me.NKap.ReadOnly = True
        Me.NKap.Size = New System.Drawing.Size(85, 21)
        Me.NKap.TabIndex = 70
        Me.NKap.Tag = Nothing
        Me.NKap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(9, 403)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(266, 13)
        Me.Label82.TabIndex = 62
        Me.Label82.Text = "Einkünfte aus nicht selbständiger Arbeit in der KapGes"
        '
        'SA
        '
        Me.SA.DataType = GetType(Double)
        Me.SA.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SA.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SA.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SA.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SA.EmptyAsNull = True
        Me.SA.ErrorInfo.ShowErrorMessage = False
        Me.SA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SA.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SA.Location = New System.Drawing.Point(302, 535)
        Me.SA.MaxLength = 3
        Me.SA.Name = "SA"
        Me.SA.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.SA.Size = New System.Drawing.Size(85, 21)
        Me.SA.TabIndex = 82
        Me.SA.Tag = Nothing
        Me.SA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sonstigeEinkünfte
        '
        Me.sonstigeEinkünfte.DataType = GetType(Double)
        Me.sonstigeEinkünfte.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.sonstigeEinkünfte.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.sonstigeEinkünfte.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.sonstigeEinkünfte.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.sonstigeEinkünfte.EmptyAsNull = True
        Me.sonstigeEinkünfte.ErrorInfo.ShowErrorMessage = False
        Me.sonstigeEinkünfte.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sonstigeEinkünfte.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.sonstigeEinkünfte.Location = New System.Drawing.Point(302, 508)
        Me.sonstigeEinkünfte.MaxLength = 3
        Me.sonstigeEinkünfte.Name = "sonstigeEinkünfte"
        Me.sonstigeEinkünfte.Size = New System.Drawing.Size(85, 21)
        Me.sonstigeEinkünfte.TabIndex = 81
        Me.sonstigeEinkünfte.Tag = Nothing
        Me.sonstigeEinkünfte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(9, 538)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(227, 13)
        Me.Label25.TabIndex = 59
        Me.Label25.Text = "Abzugsbeträge Sonderausgaben , agBel.,etc."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(9, 511)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(153, 13)
        Me.Label24.TabIndex = 58
        Me.Label24.Text = "sonstige Einkünfte (§ 22 EStG)"
        '
        'VuVübrige
        '
        Me.VuVübrige.DataType = GetType(Double)
        Me.VuVübrige.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.VuVübrige.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VuVübrige.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.VuVübrige.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VuVübrige.EmptyAsNull = True
        Me.VuVübrige.ErrorInfo.ShowErrorMessage = False
        Me.VuVübrige.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VuVübrige.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.VuVübrige.Location = New System.Drawing.Point(302, 481)
        Me.VuVübrige.MaxLength = 3
        Me.VuVübrige.Name = "VuVübrige"
        Me.VuVübrige.Size = New System.Drawing.Size(85, 21)
        Me.VuVübrige.TabIndex = 80
        Me.VuVübrige.Tag = Nothing
        Me.VuVübrige.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VuVKap
        '
        Me.VuVKap.DataType = GetType(Double)
        Me.VuVKap.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.VuVKap.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VuVKap.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.VuVKap.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VuVKap.EmptyAsNull = True
        Me.VuVKap.Enabled = False
        Me.VuVKap.ErrorInfo.ShowErrorMessage = False
        Me.VuVKap.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VuVKap.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.VuVKap.Location = New System.Drawing.Point(302, 454)
        Me.VuVKap.MaxLength = 3
        Me.VuVKap.Name = "VuVKap"
        Me.VuVKap.ReadOnly = True
        Me.VuVKap.Size = New System.Drawing.Size(85, 21)
        Me.VuVKap.TabIndex = 79
        Me.VuVKap.Tag = Nothing
        Me.VuVKap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(9, 484)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(239, 13)
        Me.Label22.TabIndex = 55
        Me.Label22.Text = "übrige Einkünfte aus Vermietung u. Verpachtung"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(9, 457)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(284, 13)
        Me.Label23.TabIndex = 54
        Me.Label23.Text = "Einkünfte aus Vermietung u. Verpachtung aus der KapGes"
        '
        'Nachversteuerungsbetrag
        '
        Me.Nachversteuerungsbetrag.DataType = GetType(Double)
        Me.Nachversteuerungsbetrag.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Nachversteuerungsbetrag.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Nachversteuerungsbetrag.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Nachversteuerungsbetrag.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Nachversteuerungsbetrag.EmptyAsNull = True
        Me.Nachversteuerungsbetrag.ErrorInfo.ShowErrorMessage = False
        Me.Nachversteuerungsbetrag.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nachversteuerungsbetrag.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Nachversteuerungsbetrag.Location = New System.Drawing.Point(302, 373)
        Me.Nachversteuerungsbetrag.MaxLength = 3
        Me.Nachversteuerungsbetrag.Name = "Nachversteuerungsbetrag"
        Me.Nachversteuerungsbetrag.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Nachversteuerungsbetrag.Size = New System.Drawing.Size(85, 21)
        Me.Nachversteuerungsbetrag.TabIndex = 69
        Me.Nachversteuerungsbetrag.Tag = Nothing
        Me.Nachversteuerungsbetrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(9, 379)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(133, 13)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Nachversteuerungsbetrag"
        '
        'ThesRücklage
        '
        Me.ThesRücklage.DataType = GetType(Double)
        Me.ThesRücklage.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.ThesRücklage.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.ThesRücklage.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.ThesRücklage.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.ThesRücklage.EmptyAsNull = True
        Me.ThesRücklage.ErrorInfo.ShowErrorMessage = False
        Me.ThesRücklage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThesRücklage.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.ThesRücklage.Location = New System.Drawing.Point(302, 346)
        Me.ThesRücklage.MaxLength = 3
        Me.ThesRücklage.Name = "ThesRücklage"
        Me.ThesRücklage.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.ThesRücklage.Size = New System.Drawing.Size(85, 21)
        Me.ThesRücklage.TabIndex = 68
        Me.ThesRücklage.Tag = Nothing
        Me.ThesRücklage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(9, 349)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(177, 13)
        Me.Label10.TabIndex = 49
        Me.Label10.Text = "Thesaurierungsrücklage § 34a EStG"
        '
        'LuF
        '
        Me.LuF.DataType = GetType(Double)
        Me.LuF.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.LuF.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.LuF.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.LuF.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.LuF.EmptyAsNull = True
        Me.LuF.ErrorInfo.ShowErrorMessage = False
        Me.LuF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LuF.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.LuF.Location = New System.Drawing.Point(302, 319)
        Me.LuF.MaxLength = 3
        Me.LuF.Name = "LuF"
        Me.LuF.Size = New System.Drawing.Size(85, 21)
        Me.LuF.TabIndex = 67
        Me.LuF.Tag = Nothing
        Me.LuF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SArbeit
        '
        Me.SArbeit.DataType = GetType(Double)
        Me.SArbeit.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SArbeit.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SArbeit.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SArbeit.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SArbeit.EmptyAsNull = True
        Me.SArbeit.ErrorInfo.ShowErrorMessage = False
        Me.SArbeit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SArbeit.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SArbeit.Location = New System.Drawing.Point(301, 292)
        Me.SArbeit.MaxLength = 3
        Me.SArbeit.Name = "SArbeit"
        Me.SArbeit.Size = New System.Drawing.Size(85, 21)
        Me.SArbeit.TabIndex = 66
        Me.SArbeit.Tag = Nothing
        Me.SArbeit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(9, 322)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(191, 13)
        Me.Label15.TabIndex = 45
        Me.Label15.Text = "Einkünfte aus Land- u. Forstwirtschaft"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(9, 295)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(171, 13)
        Me.Label12.TabIndex = 44
        Me.Label12.Text = "Einkünfte aus selbständiger Arbeit"
        '
        'EG
        '
        Me.EG.ColumnInfo = "10,1,0,0,0,90,Columns:"
        Me.EG.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EG.Location = New System.Drawing.Point(10000, 10000)
        Me.EG.Name = "EG"
        Me.EG.Rows.Count = 100
        Me.EG.Rows.DefaultSize = 18
        Me.EG.Size = New System.Drawing.Size(58, 57)
        Me.EG.StyleInfo = resources.GetString("EG.StyleInfo")
        Me.EG.TabIndex = 65
        Me.EG.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(962, 701)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.EG)
        Me.Controls.Add(Me.TabC)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Form1"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.fgEst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.fg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.Jahresüberschuss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nabzBA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetGSE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Beteiligung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GesZinsen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GesMiete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gesgehalt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabC.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.groupbox5.ResumeLayout(False)
        Me.groupbox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.AusschüttungEuro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AusschüttungProz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Körperschaftsteuerguthaben, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KöstVerlustvortrag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Hebesatz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gewverlustvortrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GesKürzung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hinzu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Bilanzkorrektur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.stfrErträge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.KorrSteuern, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoliVorjahre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GewStab2008, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GewStbis2007, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GewStVz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoliVz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KöstVorjahre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KöstVz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.EBITDA_Vortrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zinsvortrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Afa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zinsaufwand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zinsertrag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.HinzuII, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sonstigeHinzu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H8E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HinzuI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zwi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zinsfreibetrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SummeH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H7E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H6E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H5E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H4E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.Kürzung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K8E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K7E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K5E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K4E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.Hebsatzzerlegung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.WKDivKap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WKübrigeZinsen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zinsenübrige, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZinsKap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WKübrigeKSO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.übrigeKSO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WKDiv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DivÜbrige, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DivKap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.Progeinkommen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstVErlustvortrag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.antGewSteu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GSEMessbetrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GSE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HebsatzGSE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GewKorrektur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GSEvorGewSt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nübrige, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NKap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sonstigeEinkünfte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuVübrige, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuVKap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nachversteuerungsbetrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThesRücklage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LuF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SArbeit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
