Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.EBITDA_Vortrag.Size = New System.Drawing.Size(85, 21)
        Me.EBITDA_Vortrag.TabIndex = 30
        Me.EBITDA_Vortrag.Tag = Nothing
        Me.EBITDA_Vortrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Zinsvortrag
        '
        Me.Zinsvortrag.DataType = GetType(Double)
        Me.Zinsvortrag.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsvortrag.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsvortrag.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsvortrag.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsvortrag.EmptyAsNull = True
        Me.Zinsvortrag.ErrorInfo.ShowErrorMessage = False
        Me.Zinsvortrag.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zinsvortrag.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsvortrag.Location = New System.Drawing.Point(129, 17)
        Me.Zinsvortrag.MaxLength = 3
        Me.Zinsvortrag.Name = "Zinsvortrag"
        Me.Zinsvortrag.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Zinsvortrag.Size = New System.Drawing.Size(85, 21)
        Me.Zinsvortrag.TabIndex = 29
        Me.Zinsvortrag.Tag = Nothing
        Me.Zinsvortrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rb4
        '
        Me.rb4.AutoSize = True
        Me.rb4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rb4.Location = New System.Drawing.Point(7, 41)
        Me.rb4.Name = "rb4"
        Me.rb4.Size = New System.Drawing.Size(107, 17)
        Me.rb4.TabIndex = 1
        Me.rb4.TabStop = True
        Me.rb4.Text = "EBITDA - Vortrag"
        Me.rb4.UseVisualStyleBackColor = True
        '
        'rb3
        '
        Me.rb3.AutoSize = True
        Me.rb3.Checked = True
        Me.rb3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rb3.Location = New System.Drawing.Point(7, 18)
        Me.rb3.Name = "rb3"
        Me.rb3.Size = New System.Drawing.Size(80, 17)
        Me.rb3.TabIndex = 0
        Me.rb3.TabStop = True
        Me.rb3.Text = "Zinsvortrag"
        Me.rb3.UseVisualStyleBackColor = True
        '
        'Afa
        '
        Me.Afa.DataType = GetType(Double)
        Me.Afa.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Afa.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Afa.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Afa.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Afa.EmptyAsNull = True
        Me.Afa.ErrorInfo.ShowErrorMessage = False
        Me.Afa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Afa.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Afa.Location = New System.Drawing.Point(135, 79)
        Me.Afa.MaxLength = 3
        Me.Afa.Name = "Afa"
        Me.Afa.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Afa.Size = New System.Drawing.Size(85, 21)
        Me.Afa.TabIndex = 28
        Me.Afa.Tag = Nothing
        Me.Afa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(6, 82)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(84, 13)
        Me.Label31.TabIndex = 106
        Me.Label31.Text = "Abschreibungen"
        '
        'Zinsaufwand
        '
        Me.Zinsaufwand.DataType = GetType(Double)
        Me.Zinsaufwand.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsaufwand.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsaufwand.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsaufwand.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsaufwand.EmptyAsNull = True
        Me.Zinsaufwand.ErrorInfo.ShowErrorMessage = False
        Me.Zinsaufwand.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zinsaufwand.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsaufwand.Location = New System.Drawing.Point(135, 52)
        Me.Zinsaufwand.MaxLength = 3
        Me.Zinsaufwand.Name = "Zinsaufwand"
        Me.Zinsaufwand.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Zinsaufwand.Size = New System.Drawing.Size(85, 21)
        Me.Zinsaufwand.TabIndex = 27
        Me.Zinsaufwand.Tag = Nothing
        Me.Zinsaufwand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Zinsertrag
        '
        Me.Zinsertrag.DataType = GetType(Double)
        Me.Zinsertrag.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsertrag.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsertrag.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsertrag.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsertrag.EmptyAsNull = True
        Me.Zinsertrag.ErrorInfo.ShowErrorMessage = False
        Me.Zinsertrag.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zinsertrag.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsertrag.Location = New System.Drawing.Point(135, 25)
        Me.Zinsertrag.MaxLength = 3
        Me.Zinsertrag.Name = "Zinsertrag"
        Me.Zinsertrag.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Zinsertrag.Size = New System.Drawing.Size(85, 21)
        Me.Zinsertrag.TabIndex = 26
        Me.Zinsertrag.Tag = Nothing
        Me.Zinsertrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(6, 28)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(62, 13)
        Me.Label29.TabIndex = 104
        Me.Label29.Text = "Zinserträge"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(6, 55)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(68, 13)
        Me.Label30.TabIndex = 103
        Me.Label30.Text = "Zinsaufwand"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button2)
        Me.TabPage5.Controls.Add(Me.HinzuII)
        Me.TabPage5.Controls.Add(Me.Label56)
        Me.TabPage5.Controls.Add(Me.sonstigeHinzu)
        Me.TabPage5.Controls.Add(Me.H8E)
        Me.TabPage5.Controls.Add(Me.Label57)
        Me.TabPage5.Controls.Add(Me.Label58)
        Me.TabPage5.Controls.Add(Me.H1)
        Me.TabPage5.Controls.Add(Me.HinzuI)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Controls.Add(Me.Zwi1)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.Zinsfreibetrag)
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Controls.Add(Me.SummeH1)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.H7E)
        Me.TabPage5.Controls.Add(Me.H6E)
        Me.TabPage5.Controls.Add(Me.H5E)
        Me.TabPage5.Controls.Add(Me.H4E)
        Me.TabPage5.Controls.Add(Me.H3E)
        Me.TabPage5.Controls.Add(Me.H2E)
        Me.TabPage5.Controls.Add(Me.H1E)
        Me.TabPage5.Controls.Add(Me.Fak7)
        Me.TabPage5.Controls.Add(Me.Fak6)
        Me.TabPage5.Controls.Add(Me.Fak5)
        Me.TabPage5.Controls.Add(Me.Fak4)
        Me.TabPage5.Controls.Add(Me.Fak3)
        Me.TabPage5.Controls.Add(Me.Fak2)
        Me.TabPage5.Controls.Add(Me.Fak1)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Controls.Add(Me.H7)
        Me.TabPage5.Controls.Add(Me.Label43)
        Me.TabPage5.Controls.Add(Me.Label50)
        Me.TabPage5.Controls.Add(Me.H6)
        Me.TabPage5.Controls.Add(Me.H5)
        Me.TabPage5.Controls.Add(Me.H4)
        Me.TabPage5.Controls.Add(Me.H3)
        Me.TabPage5.Controls.Add(Me.H2)
        Me.TabPage5.Controls.Add(Me.Label51)
        Me.TabPage5.Controls.Add(Me.Label52)
        Me.TabPage5.Controls.Add(Me.Label53)
        Me.TabPage5.Controls.Add(Me.Label54)
        Me.TabPage5.Controls.Add(Me.Label55)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(532, 590)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "§8 GewStG"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(431, 484)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(85, 28)
        Me.Button2.TabIndex = 38
        Me.Button2.Text = "Übernehmen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'HinzuII
        '
        Me.HinzuII.DataType = GetType(Double)
        Me.HinzuII.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.HinzuII.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HinzuII.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.HinzuII.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HinzuII.EmptyAsNull = True
        Me.HinzuII.Enabled = False
        Me.HinzuII.ErrorInfo.ShowErrorMessage = False
        Me.HinzuII.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HinzuII.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.HinzuII.Location = New System.Drawing.Point(431, 445)
        Me.HinzuII.MaxLength = 3
        Me.HinzuII.Name = "HinzuII"
        Me.HinzuII.ReadOnly = True
        Me.HinzuII.Size = New System.Drawing.Size(85, 21)
        Me.HinzuII.TabIndex = 129
        Me.HinzuII.Tag = Nothing
        Me.HinzuII.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(428, 424)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(97, 18)
        Me.Label56.TabIndex = 128
        Me.Label56.Text = "==========="
        '
        'sonstigeHinzu
        '
        Me.sonstigeHinzu.DataType = GetType(Double)
        Me.sonstigeHinzu.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.sonstigeHinzu.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.sonstigeHinzu.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.sonstigeHinzu.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.sonstigeHinzu.EmptyAsNull = True
        Me.sonstigeHinzu.ErrorInfo.ShowErrorMessage = False
        Me.sonstigeHinzu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sonstigeHinzu.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.sonstigeHinzu.Location = New System.Drawing.Point(431, 399)
        Me.sonstigeHinzu.MaxLength = 3
        Me.sonstigeHinzu.Name = "sonstigeHinzu"
        Me.sonstigeHinzu.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.sonstigeHinzu.Size = New System.Drawing.Size(85, 21)
        Me.sonstigeHinzu.TabIndex = 37
        Me.sonstigeHinzu.Tag = Nothing
        Me.sonstigeHinzu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H8E
        '
        Me.H8E.DataType = GetType(Double)
        Me.H8E.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H8E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H8E.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H8E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H8E.EmptyAsNull = True
        Me.H8E.ErrorInfo.ShowErrorMessage = False
        Me.H8E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H8E.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H8E.Location = New System.Drawing.Point(431, 372)
        Me.H8E.MaxLength = 3
        Me.H8E.Name = "H8E"
        Me.H8E.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H8E.Size = New System.Drawing.Size(85, 21)
        Me.H8E.TabIndex = 36
        Me.H8E.Tag = Nothing
        Me.H8E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(6, 402)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(123, 13)
        Me.Label57.TabIndex = 127
        Me.Label57.Text = "übrige Hinzurechnungen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(6, 375)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(204, 13)
        Me.Label58.TabIndex = 126
        Me.Label58.Text = "Verlustanteile an Personengesellschaften"
        '
        'H1
        '
        Me.H1.DataType = GetType(Double)
        Me.H1.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H1.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H1.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H1.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H1.EmptyAsNull = True
        Me.H1.ErrorInfo.ShowErrorMessage = False
        Me.H1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H1.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H1.Location = New System.Drawing.Point(295, 33)
        Me.H1.MaxLength = 3
        Me.H1.Name = "H1"
        Me.H1.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H1.Size = New System.Drawing.Size(85, 21)
        Me.H1.TabIndex = 29
        Me.H1.Tag = Nothing
        Me.H1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HinzuI
        '
        Me.HinzuI.DataType = GetType(Double)
        Me.HinzuI.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.HinzuI.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HinzuI.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.HinzuI.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HinzuI.EmptyAsNull = True
        Me.HinzuI.Enabled = False
        Me.HinzuI.ErrorInfo.ShowErrorMessage = False
        Me.HinzuI.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HinzuI.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.HinzuI.Location = New System.Drawing.Point(431, 338)
        Me.HinzuI.MaxLength = 3
        Me.HinzuI.Name = "HinzuI"
        Me.HinzuI.ReadOnly = True
        Me.HinzuI.Size = New System.Drawing.Size(85, 21)
        Me.HinzuI.TabIndex = 123
        Me.HinzuI.Tag = Nothing
        Me.HinzuI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(428, 290)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(97, 18)
        Me.Label49.TabIndex = 122
        Me.Label49.Text = "==========="
        '
        'Zwi1
        '
        Me.Zwi1.DataType = GetType(Double)
        Me.Zwi1.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zwi1.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zwi1.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zwi1.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zwi1.EmptyAsNull = True
        Me.Zwi1.Enabled = False
        Me.Zwi1.ErrorInfo.ShowErrorMessage = False
        Me.Zwi1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zwi1.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zwi1.Location = New System.Drawing.Point(431, 311)
        Me.Zwi1.MaxLength = 3
        Me.Zwi1.Name = "Zwi1"
        Me.Zwi1.ReadOnly = True
        Me.Zwi1.Size = New System.Drawing.Size(85, 21)
        Me.Zwi1.TabIndex = 121
        Me.Zwi1.Tag = Nothing
        Me.Zwi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(6, 341)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(77, 13)
        Me.Label48.TabIndex = 120
        Me.Label48.Text = "davon 25 % ="
        '
        'Zinsfreibetrag
        '
        Me.Zinsfreibetrag.DataType = GetType(Double)
        Me.Zinsfreibetrag.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsfreibetrag.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsfreibetrag.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsfreibetrag.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsfreibetrag.EmptyAsNull = True
        Me.Zinsfreibetrag.Enabled = False
        Me.Zinsfreibetrag.ErrorInfo.ShowErrorMessage = False
        Me.Zinsfreibetrag.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zinsfreibetrag.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Zinsfreibetrag.Location = New System.Drawing.Point(431, 266)
        Me.Zinsfreibetrag.MaxLength = 3
        Me.Zinsfreibetrag.Name = "Zinsfreibetrag"
        Me.Zinsfreibetrag.ReadOnly = True
        Me.Zinsfreibetrag.Size = New System.Drawing.Size(85, 21)
        Me.Zinsfreibetrag.TabIndex = 119
        Me.Zinsfreibetrag.Tag = Nothing
        Me.Zinsfreibetrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(6, 269)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(105, 13)
        Me.Label37.TabIndex = 118
        Me.Label37.Text = "Freibetrag § 8 Nr. 1 "
        '
        'SummeH1
        '
        Me.SummeH1.DataType = GetType(Double)
        Me.SummeH1.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SummeH1.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SummeH1.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SummeH1.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SummeH1.EmptyAsNull = True
        Me.SummeH1.Enabled = False
        Me.SummeH1.ErrorInfo.ShowErrorMessage = False
        Me.SummeH1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummeH1.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.SummeH1.Location = New System.Drawing.Point(431, 239)
        Me.SummeH1.MaxLength = 3
        Me.SummeH1.Name = "SummeH1"
        Me.SummeH1.ReadOnly = True
        Me.SummeH1.Size = New System.Drawing.Size(85, 21)
        Me.SummeH1.TabIndex = 117
        Me.SummeH1.Tag = Nothing
        Me.SummeH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(428, 218)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(97, 18)
        Me.Label38.TabIndex = 116
        Me.Label38.Text = "==========="
        '
        'H7E
        '
        Me.H7E.DataType = GetType(Double)
        Me.H7E.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H7E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H7E.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H7E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H7E.EmptyAsNull = True
        Me.H7E.Enabled = False
        Me.H7E.ErrorInfo.ShowErrorMessage = False
        Me.H7E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H7E.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H7E.Location = New System.Drawing.Point(431, 194)
        Me.H7E.MaxLength = 3
        Me.H7E.Name = "H7E"
        Me.H7E.ReadOnly = True
        Me.H7E.Size = New System.Drawing.Size(85, 21)
        Me.H7E.TabIndex = 115
        Me.H7E.Tag = Nothing
        Me.H7E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H6E
        '
        Me.H6E.DataType = GetType(Double)
        Me.H6E.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H6E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H6E.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H6E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H6E.EmptyAsNull = True
        Me.H6E.Enabled = False
        Me.H6E.ErrorInfo.ShowErrorMessage = False
        Me.H6E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H6E.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H6E.Location = New System.Drawing.Point(431, 168)
        Me.H6E.MaxLength = 3
        Me.H6E.Name = "H6E"
        Me.H6E.ReadOnly = True
        Me.H6E.Size = New System.Drawing.Size(85, 21)
        Me.H6E.TabIndex = 114
        Me.H6E.Tag = Nothing
        Me.H6E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H5E
        '
        Me.H5E.DataType = GetType(Double)
        Me.H5E.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H5E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H5E.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H5E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H5E.EmptyAsNull = True
        Me.H5E.Enabled = False
        Me.H5E.ErrorInfo.ShowErrorMessage = False
        Me.H5E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H5E.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H5E.Location = New System.Drawing.Point(431, 141)
        Me.H5E.MaxLength = 3
        Me.H5E.Name = "H5E"
        Me.H5E.ReadOnly = True
        Me.H5E.Size = New System.Drawing.Size(85, 21)
        Me.H5E.TabIndex = 113
        Me.H5E.Tag = Nothing
        Me.H5E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H4E
        '
        Me.H4E.DataType = GetType(Double)
        Me.H4E.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H4E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H4E.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H4E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H4E.EmptyAsNull = True
        Me.H4E.Enabled = False
        Me.H4E.ErrorInfo.ShowErrorMessage = False
        Me.H4E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H4E.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H4E.Location = New System.Drawing.Point(431, 114)
        Me.H4E.MaxLength = 3
        Me.H4E.Name = "H4E"
        Me.H4E.ReadOnly = True
        Me.H4E.Size = New System.Drawing.Size(85, 21)
        Me.H4E.TabIndex = 112
        Me.H4E.Tag = Nothing
        Me.H4E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H3E
        '
        Me.H3E.DataType = GetType(Double)
        Me.H3E.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H3E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H3E.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H3E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H3E.EmptyAsNull = True
        Me.H3E.Enabled = False
        Me.H3E.ErrorInfo.ShowErrorMessage = False
        Me.H3E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H3E.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H3E.Location = New System.Drawing.Point(431, 87)
        Me.H3E.MaxLength = 3
        Me.H3E.Name = "H3E"
        Me.H3E.ReadOnly = True
        Me.H3E.Size = New System.Drawing.Size(85, 21)
        Me.H3E.TabIndex = 111
        Me.H3E.Tag = Nothing
        Me.H3E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H2E
        '
        Me.H2E.DataType = GetType(Double)
        Me.H2E.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H2E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H2E.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H2E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H2E.EmptyAsNull = True
        Me.H2E.Enabled = False
        Me.H2E.ErrorInfo.ShowErrorMessage = False
        Me.H2E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H2E.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H2E.Location = New System.Drawing.Point(431, 60)
        Me.H2E.MaxLength = 3
        Me.H2E.Name = "H2E"
        Me.H2E.ReadOnly = True
        Me.H2E.Size = New System.Drawing.Size(85, 21)
        Me.H2E.TabIndex = 110
        Me.H2E.Tag = Nothing
        Me.H2E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H1E
        '
        Me.H1E.DataType = GetType(Double)
        Me.H1E.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H1E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H1E.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H1E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H1E.EmptyAsNull = True
        Me.H1E.Enabled = False
        Me.H1E.ErrorInfo.ShowErrorMessage = False
        Me.H1E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H1E.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H1E.Location = New System.Drawing.Point(431, 33)
        Me.H1E.MaxLength = 3
        Me.H1E.Name = "H1E"
        Me.H1E.ReadOnly = True
        Me.H1E.Size = New System.Drawing.Size(85, 21)
        Me.H1E.TabIndex = 109
        Me.H1E.Tag = Nothing
        Me.H1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fak7
        '
        Me.Fak7.AutoSize = True
        Me.Fak7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fak7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fak7.Location = New System.Drawing.Point(386, 197)
        Me.Fak7.Name = "Fak7"
        Me.Fak7.Size = New System.Drawing.Size(33, 13)
        Me.Fak7.TabIndex = 108
        Me.Fak7.Text = "25 %"
        '
        'Fak6
        '
        Me.Fak6.AutoSize = True
        Me.Fak6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fak6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fak6.Location = New System.Drawing.Point(386, 171)
        Me.Fak6.Name = "Fak6"
        Me.Fak6.Size = New System.Drawing.Size(33, 13)
        Me.Fak6.TabIndex = 107
        Me.Fak6.Text = "65 %"
        '
        'Fak5
        '
        Me.Fak5.AutoSize = True
        Me.Fak5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fak5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fak5.Location = New System.Drawing.Point(386, 144)
        Me.Fak5.Name = "Fak5"
        Me.Fak5.Size = New System.Drawing.Size(33, 13)
        Me.Fak5.TabIndex = 106
        Me.Fak5.Text = "20 %"
        '
        'Fak4
        '
        Me.Fak4.AutoSize = True
        Me.Fak4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fak4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fak4.Location = New System.Drawing.Point(386, 117)
        Me.Fak4.Name = "Fak4"
        Me.Fak4.Size = New System.Drawing.Size(39, 13)
        Me.Fak4.TabIndex = 105
        Me.Fak4.Text = "100 %"
        '
        'Fak3
        '
        Me.Fak3.AutoSize = True
        Me.Fak3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fak3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fak3.Location = New System.Drawing.Point(386, 90)
        Me.Fak3.Name = "Fak3"
        Me.Fak3.Size = New System.Drawing.Size(39, 13)
        Me.Fak3.TabIndex = 104
        Me.Fak3.Text = "100 %"
        '
        'Fak2
        '
        Me.Fak2.AutoSize = True
        Me.Fak2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fak2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fak2.Location = New System.Drawing.Point(386, 63)
        Me.Fak2.Name = "Fak2"
        Me.Fak2.Size = New System.Drawing.Size(39, 13)
        Me.Fak2.TabIndex = 103
        Me.Fak2.Text = "100 %"
        '
        'Fak1
        '
        Me.Fak1.AutoSize = True
        Me.Fak1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fak1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fak1.Location = New System.Drawing.Point(386, 36)
        Me.Fak1.Name = "Fak1"
        Me.Fak1.Size = New System.Drawing.Size(39, 13)
        Me.Fak1.TabIndex = 102
        Me.Fak1.Text = "100 %"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(317, 6)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(39, 13)
        Me.Label42.TabIndex = 101
        Me.Label42.Text = "100 %"
        '
        'H7
        '
        Me.H7.DataType = GetType(Double)
        Me.H7.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H7.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H7.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H7.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H7.EmptyAsNull = True
        Me.H7.ErrorInfo.ShowErrorMessage = False
        Me.H7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H7.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H7.Location = New System.Drawing.Point(295, 194)
        Me.H7.MaxLength = 3
        Me.H7.Name = "H7"
        Me.H7.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H7.Size = New System.Drawing.Size(85, 21)
        Me.H7.TabIndex = 35
        Me.H7.Tag = Nothing
        Me.H7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(6, 197)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(283, 13)
        Me.Label43.TabIndex = 100
        Me.Label43.Text = "Aufwand für zeitlich befristete Lizenzen, Konzessionen ..."
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(6, 171)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(277, 13)
        Me.Label50.TabIndex = 99
        Me.Label50.Text = "Miete, Pacht, Leasingraten für unbewegliche WG des AV"
        '
        'H6
        '
        Me.H6.DataType = GetType(Double)
        Me.H6.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H6.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H6.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H6.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H6.EmptyAsNull = True
        Me.H6.ErrorInfo.ShowErrorMessage = False
        Me.H6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H6.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H6.Location = New System.Drawing.Point(295, 168)
        Me.H6.MaxLength = 3
        Me.H6.Name = "H6"
        Me.H6.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H6.Size = New System.Drawing.Size(85, 21)
        Me.H6.TabIndex = 34
        Me.H6.Tag = Nothing
        Me.H6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H5
        '
        Me.H5.DataType = GetType(Double)
        Me.H5.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H5.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H5.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H5.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H5.EmptyAsNull = True
        Me.H5.ErrorInfo.ShowErrorMessage = False
        Me.H5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H5.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H5.Location = New System.Drawing.Point(295, 141)
        Me.H5.MaxLength = 3
        Me.H5.Name = "H5"
        Me.H5.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H5.Size = New System.Drawing.Size(85, 21)
        Me.H5.TabIndex = 33
        Me.H5.Tag = Nothing
        Me.H5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.H5.UseColumnStyles = False
        Me.H5.WordWrap = False
        '
        'H4
        '
        Me.H4.DataType = GetType(Double)
        Me.H4.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H4.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H4.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H4.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H4.EmptyAsNull = True
        Me.H4.ErrorInfo.ShowErrorMessage = False
        Me.H4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H4.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H4.Location = New System.Drawing.Point(295, 114)
        Me.H4.MaxLength = 3
        Me.H4.Name = "H4"
        Me.H4.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H4.Size = New System.Drawing.Size(85, 21)
        Me.H4.TabIndex = 32
        Me.H4.Tag = Nothing
        Me.H4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H3
        '
        Me.H3.DataType = GetType(Double)
        Me.H3.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H3.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H3.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H3.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H3.EmptyAsNull = True
        Me.H3.ErrorInfo.ShowErrorMessage = False
        Me.H3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H3.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H3.Location = New System.Drawing.Point(295, 87)
        Me.H3.MaxLength = 3
        Me.H3.Name = "H3"
        Me.H3.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H3.Size = New System.Drawing.Size(85, 21)
        Me.H3.TabIndex = 31
        Me.H3.Tag = Nothing
        Me.H3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H2
        '
        Me.H2.DataType = GetType(Double)
        Me.H2.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H2.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H2.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H2.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H2.EmptyAsNull = True
        Me.H2.ErrorInfo.ShowErrorMessage = False
        Me.H2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H2.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.H2.Location = New System.Drawing.Point(295, 60)
        Me.H2.MaxLength = 3
        Me.H2.Name = "H2"
        Me.H2.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H2.Size = New System.Drawing.Size(85, 21)
        Me.H2.TabIndex = 30
        Me.H2.Tag = Nothing
        Me.H2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(6, 90)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(147, 13)
        Me.Label51.TabIndex = 98
        Me.Label51.Text = "Renten und dauernde Lasten"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(6, 63)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(240, 13)
        Me.Label52.TabIndex = 97
        Me.Label52.Text = "Aufwand für gewährte, nicht gewöhnliche Skonti"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(6, 36)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(68, 13)
        Me.Label53.TabIndex = 96
        Me.Label53.Text = "Zinsaufwand"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(6, 144)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(265, 13)
        Me.Label54.TabIndex = 95
        Me.Label54.Text = "Miete, Pacht, Leasingraten für bewegliche WG des AV"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(6, 117)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(210, 13)
        Me.Label55.TabIndex = 94
        Me.Label55.Text = "Gewinnanteile typisch stiller Gesellschafter"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Button3)
        Me.TabPage6.Controls.Add(Me.Kürzung)
        Me.TabPage6.Controls.Add(Me.Label61)
        Me.TabPage6.Controls.Add(Me.K5)
        Me.TabPage6.Controls.Add(Me.Label62)
        Me.TabPage6.Controls.Add(Me.Label63)
        Me.TabPage6.Controls.Add(Me.Label64)
        Me.TabPage6.Controls.Add(Me.K1E)
        Me.TabPage6.Controls.Add(Me.Label65)
        Me.TabPage6.Controls.Add(Me.K8E)
        Me.TabPage6.Controls.Add(Me.Label66)
        Me.TabPage6.Controls.Add(Me.K7E)
        Me.TabPage6.Controls.Add(Me.K5E)
        Me.TabPage6.Controls.Add(Me.K4E)
        Me.TabPage6.Controls.Add(Me.K3E)
        Me.TabPage6.Controls.Add(Me.K2E)
        Me.TabPage6.Controls.Add(Me.K1)
        Me.TabPage6.Controls.Add(Me.Label67)
        Me.TabPage6.Controls.Add(Me.Label68)
        Me.TabPage6.Controls.Add(Me.Label69)
    End Sub

End Class
