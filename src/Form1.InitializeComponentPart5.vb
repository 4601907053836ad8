Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Proz2
        '
        Me.Proz2.Size = New System.Drawing.Size(116, 21)
        Me.Proz2.TabIndex = 67
        Me.Proz2.Tag = Nothing
        Me.Proz2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Proz1
        '
        Me.Proz1.DataType = GetType(Double)
        Me.Proz1.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz1.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz1.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz1.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz1.EmptyAsNull = True
        Me.Proz1.Enabled = False
        Me.Proz1.ErrorInfo.ShowErrorMessage = False
        Me.Proz1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proz1.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz1.Location = New System.Drawing.Point(348, 43)
        Me.Proz1.MaxLength = 15
        Me.Proz1.Name = "Proz1"
        Me.Proz1.ReadOnly = True
        Me.Proz1.Size = New System.Drawing.Size(116, 21)
        Me.Proz1.TabIndex = 66
        Me.Proz1.Tag = Nothing
        Me.Proz1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(75, 27)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(85, 13)
        Me.Label78.TabIndex = 58
        Me.Label78.Text = "Hebesatz"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HS5
        '
        Me.HS5.DataType = GetType(Double)
        Me.HS5.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS5.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS5.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS5.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS5.EmptyAsNull = True
        Me.HS5.ErrorInfo.ShowErrorMessage = False
        Me.HS5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HS5.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS5.Location = New System.Drawing.Point(75, 151)
        Me.HS5.MaxLength = 3
        Me.HS5.Name = "HS5"
        Me.HS5.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.HS5.Size = New System.Drawing.Size(85, 21)
        Me.HS5.TabIndex = 59
        Me.HS5.Tag = Nothing
        Me.HS5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HS5.UseColumnStyles = False
        Me.HS5.WordWrap = False
        '
        'HS4
        '
        Me.HS4.DataType = GetType(Double)
        Me.HS4.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS4.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS4.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS4.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS4.EmptyAsNull = True
        Me.HS4.ErrorInfo.ShowErrorMessage = False
        Me.HS4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HS4.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS4.Location = New System.Drawing.Point(75, 124)
        Me.HS4.MaxLength = 3
        Me.HS4.Name = "HS4"
        Me.HS4.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.HS4.Size = New System.Drawing.Size(85, 21)
        Me.HS4.TabIndex = 56
        Me.HS4.Tag = Nothing
        Me.HS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HS3
        '
        Me.HS3.DataType = GetType(Double)
        Me.HS3.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS3.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS3.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS3.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS3.EmptyAsNull = True
        Me.HS3.ErrorInfo.ShowErrorMessage = False
        Me.HS3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HS3.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS3.Location = New System.Drawing.Point(75, 97)
        Me.HS3.MaxLength = 3
        Me.HS3.Name = "HS3"
        Me.HS3.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.HS3.Size = New System.Drawing.Size(85, 21)
        Me.HS3.TabIndex = 53
        Me.HS3.Tag = Nothing
        Me.HS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HS2
        '
        Me.HS2.DataType = GetType(Double)
        Me.HS2.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS2.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS2.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS2.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS2.EmptyAsNull = True
        Me.HS2.ErrorInfo.ShowErrorMessage = False
        Me.HS2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HS2.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS2.Location = New System.Drawing.Point(75, 70)
        Me.HS2.MaxLength = 3
        Me.HS2.Name = "HS2"
        Me.HS2.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.HS2.Size = New System.Drawing.Size(85, 21)
        Me.HS2.TabIndex = 50
        Me.HS2.Tag = Nothing
        Me.HS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(6, 73)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(63, 13)
        Me.Label79.TabIndex = 46
        Me.Label79.Text = "Gemeinde 2"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(6, 46)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(63, 13)
        Me.Label80.TabIndex = 45
        Me.Label80.Text = "Gemeinde 1"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(532, 590)
        Me.TabPage3.TabIndex = 8
        Me.TabPage3.Text = "Privat I"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.WKDivKap)
        Me.GroupBox9.Controls.Add(Me.Label92)
        Me.GroupBox9.Controls.Add(Me.WKübrigeZinsen)
        Me.GroupBox9.Controls.Add(Me.Label89)
        Me.GroupBox9.Controls.Add(Me.Zinsenübrige)
        Me.GroupBox9.Controls.Add(Me.Label88)
        Me.GroupBox9.Controls.Add(Me.ZinsKap)
        Me.GroupBox9.Controls.Add(Me.WKübrigeKSO)
        Me.GroupBox9.Controls.Add(Me.übrigeKSO)
        Me.GroupBox9.Controls.Add(Me.WKDiv)
        Me.GroupBox9.Controls.Add(Me.DivÜbrige)
        Me.GroupBox9.Controls.Add(Me.DivKap)
        Me.GroupBox9.Controls.Add(Me.Label21)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.Label19)
        Me.GroupBox9.Controls.Add(Me.Label18)
        Me.GroupBox9.Controls.Add(Me.Label17)
        Me.GroupBox9.Controls.Add(Me.Label16)
        Me.GroupBox9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox9.Location = New System.Drawing.Point(6, 171)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(418, 264)
        Me.GroupBox9.TabIndex = 73
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Einkünfte aus Kapitalvermögen"
        '
        'WKDivKap
        '
        Me.WKDivKap.DataType = GetType(Double)
        Me.WKDivKap.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.WKDivKap.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKDivKap.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.WKDivKap.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKDivKap.EmptyAsNull = True
        Me.WKDivKap.ErrorInfo.ShowErrorMessage = False
        Me.WKDivKap.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WKDivKap.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.WKDivKap.Location = New System.Drawing.Point(317, 44)
        Me.WKDivKap.MaxLength = 3
        Me.WKDivKap.Name = "WKDivKap"
        Me.WKDivKap.Size = New System.Drawing.Size(85, 21)
        Me.WKDivKap.TabIndex = 74
        Me.WKDivKap.Tag = Nothing
        Me.WKDivKap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(5, 47)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(249, 13)
        Me.Label92.TabIndex = 84
        Me.Label92.Text = "Werbungskosten zu Dividenden aus dieser KapGes"
        '
        'WKübrigeZinsen
        '
        Me.WKübrigeZinsen.DataType = GetType(Double)
        Me.WKübrigeZinsen.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.WKübrigeZinsen.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKübrigeZinsen.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.WKübrigeZinsen.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKübrigeZinsen.EmptyAsNull = True
        Me.WKübrigeZinsen.ErrorInfo.ShowErrorMessage = False
        Me.WKübrigeZinsen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WKübrigeZinsen.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.WKübrigeZinsen.Location = New System.Drawing.Point(316, 179)
        Me.WKübrigeZinsen.MaxLength = 3
        Me.WKübrigeZinsen.Name = "WKübrigeZinsen"
        Me.WKübrigeZinsen.Size = New System.Drawing.Size(85, 21)
        Me.WKübrigeZinsen.TabIndex = 78
        Me.WKübrigeZinsen.Tag = Nothing
        Me.WKübrigeZinsen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(7, 182)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(195, 13)
        Me.Label89.TabIndex = 81
        Me.Label89.Text = "Werbungskosten übrige Zinseinnahmen"
        '
        'Zinsenübrige
        '
        Me.Zinsenübrige.DataType = GetType(Double)
        Me.Zinsenübrige.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Zinsenübrige.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsenübrige.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Zinsenübrige.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsenübrige.EmptyAsNull = True
        Me.Zinsenübrige.ErrorInfo.ShowErrorMessage = False
        Me.Zinsenübrige.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zinsenübrige.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Zinsenübrige.Location = New System.Drawing.Point(316, 152)
        Me.Zinsenübrige.MaxLength = 3
        Me.Zinsenübrige.Name = "Zinsenübrige"
        Me.Zinsenübrige.Size = New System.Drawing.Size(85, 21)
        Me.Zinsenübrige.TabIndex = 77
        Me.Zinsenübrige.Tag = Nothing
        Me.Zinsenübrige.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(7, 155)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(111, 13)
        Me.Label88.TabIndex = 79
        Me.Label88.Text = "übrige Zinseinnahmen"
        '
        'ZinsKap
        '
        Me.ZinsKap.DataType = GetType(Double)
        Me.ZinsKap.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.ZinsKap.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.ZinsKap.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.ZinsKap.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.ZinsKap.EmptyAsNull = True
        Me.ZinsKap.Enabled = False
        Me.ZinsKap.ErrorInfo.ShowErrorMessage = False
        Me.ZinsKap.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZinsKap.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.ZinsKap.Location = New System.Drawing.Point(317, 125)
        Me.ZinsKap.MaxLength = 3
        Me.ZinsKap.Name = "ZinsKap"
        Me.ZinsKap.ReadOnly = True
        Me.ZinsKap.Size = New System.Drawing.Size(85, 21)
        Me.ZinsKap.TabIndex = 76
        Me.ZinsKap.Tag = Nothing
        Me.ZinsKap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WKübrigeKSO
        '
        Me.WKübrigeKSO.DataType = GetType(Double)
        Me.WKübrigeKSO.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.WKübrigeKSO.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKübrigeKSO.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.WKübrigeKSO.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKübrigeKSO.EmptyAsNull = True
        Me.WKübrigeKSO.ErrorInfo.ShowErrorMessage = False
        Me.WKübrigeKSO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WKübrigeKSO.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.WKübrigeKSO.Location = New System.Drawing.Point(316, 232)
        Me.WKübrigeKSO.MaxLength = 3
        Me.WKübrigeKSO.Name = "WKübrigeKSO"
        Me.WKübrigeKSO.Size = New System.Drawing.Size(85, 21)
        Me.WKübrigeKSO.TabIndex = 80
        Me.WKübrigeKSO.Tag = Nothing
        Me.WKübrigeKSO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'übrigeKSO
        '
        Me.übrigeKSO.DataType = GetType(Double)
        Me.übrigeKSO.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.übrigeKSO.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.übrigeKSO.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.übrigeKSO.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.übrigeKSO.EmptyAsNull = True
        Me.übrigeKSO.ErrorInfo.ShowErrorMessage = False
        Me.übrigeKSO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.übrigeKSO.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.übrigeKSO.Location = New System.Drawing.Point(316, 205)
        Me.übrigeKSO.MaxLength = 3
        Me.übrigeKSO.Name = "übrigeKSO"
        Me.übrigeKSO.Size = New System.Drawing.Size(85, 21)
        Me.übrigeKSO.TabIndex = 79
        Me.übrigeKSO.Tag = Nothing
        Me.übrigeKSO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WKDiv
        '
        Me.WKDiv.DataType = GetType(Double)
        Me.WKDiv.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.WKDiv.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKDiv.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.WKDiv.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.WKDiv.EmptyAsNull = True
        Me.WKDiv.ErrorInfo.ShowErrorMessage = False
        Me.WKDiv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WKDiv.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.WKDiv.Location = New System.Drawing.Point(317, 98)
        Me.WKDiv.MaxLength = 3
        Me.WKDiv.Name = "WKDiv"
        Me.WKDiv.Size = New System.Drawing.Size(85, 21)
        Me.WKDiv.TabIndex = 75
        Me.WKDiv.Tag = Nothing
        Me.WKDiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DivÜbrige
        '
        Me.DivÜbrige.DataType = GetType(Double)
        Me.DivÜbrige.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.DivÜbrige.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.DivÜbrige.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.DivÜbrige.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.DivÜbrige.EmptyAsNull = True
        Me.DivÜbrige.ErrorInfo.ShowErrorMessage = False
        Me.DivÜbrige.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DivÜbrige.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.DivÜbrige.Location = New System.Drawing.Point(317, 71)
        Me.DivÜbrige.MaxLength = 3
        Me.DivÜbrige.Name = "DivÜbrige"
        Me.DivÜbrige.Size = New System.Drawing.Size(85, 21)
        Me.DivÜbrige.TabIndex = 74
        Me.DivÜbrige.Tag = Nothing
        Me.DivÜbrige.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DivKap
        '
        Me.DivKap.DataType = GetType(Double)
        Me.DivKap.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.DivKap.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.DivKap.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.DivKap.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.DivKap.EmptyAsNull = True
        Me.DivKap.Enabled = False
        Me.DivKap.ErrorInfo.ShowErrorMessage = False
        Me.DivKap.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DivKap.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.DivKap.Location = New System.Drawing.Point(317, 17)
        Me.DivKap.MaxLength = 3
        Me.DivKap.Name = "DivKap"
        Me.DivKap.ReadOnly = True
        Me.DivKap.Size = New System.Drawing.Size(85, 21)
        Me.DivKap.TabIndex = 73
        Me.DivKap.Tag = Nothing
        Me.DivKap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(6, 235)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(176, 13)
        Me.Label21.TabIndex = 51
        Me.Label21.Text = "Werbungskosten übrige Einnahmen"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(7, 208)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(183, 13)
        Me.Label20.TabIndex = 50
        Me.Label20.Text = "(übrige) Einnahmen Kapitalvermögen"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(7, 128)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(156, 13)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "Zinseinnahmen aus der KapGes"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(7, 101)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(218, 13)
        Me.Label18.TabIndex = 48
        Me.Label18.Text = "Werbungskosten zu den übrigen Dividenden"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(7, 74)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 13)
        Me.Label17.TabIndex = 47
        Me.Label17.Text = "übrige Dividenden"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(7, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(138, 13)
        Me.Label16.TabIndex = 46
        Me.Label16.Text = "Dividenden aus der KapGes"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Progeinkommen)
        Me.GroupBox10.Controls.Add(Me.Label90)
        Me.GroupBox10.Controls.Add(Me.combo4)
        Me.GroupBox10.Controls.Add(Me.Label87)
        Me.GroupBox10.Controls.Add(Me.combo3)
        Me.GroupBox10.Controls.Add(Me.combo2)
        Me.GroupBox10.Controls.Add(Me.Label39)
        Me.GroupBox10.Controls.Add(Me.EstVErlustvortrag)
        Me.GroupBox10.Controls.Add(Me.Label40)
        Me.GroupBox10.Controls.Add(Me.Label41)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(418, 159)
        Me.GroupBox10.TabIndex = 20
        Me.GroupBox10.TabStop = False
        '
        'Progeinkommen
        '
        Me.Progeinkommen.DataType = GetType(Double)
        Me.Progeinkommen.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Progeinkommen.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Progeinkommen.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Progeinkommen.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Progeinkommen.EmptyAsNull = True
        Me.Progeinkommen.ErrorInfo.ShowErrorMessage = False
        Me.Progeinkommen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Progeinkommen.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Progeinkommen.Location = New System.Drawing.Point(317, 122)
        Me.Progeinkommen.MaxLength = 3
        Me.Progeinkommen.Name = "Progeinkommen"
        Me.Progeinkommen.Size = New System.Drawing.Size(85, 21)
        Me.Progeinkommen.TabIndex = 87
        Me.Progeinkommen.Tag = Nothing
        Me.Progeinkommen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(6, 125)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(247, 13)
        Me.Label90.TabIndex = 87
        Me.Label90.Text = "steuerfreie Einkünfte unter Progressionsvorbehalt"
        '
        'combo4
        '
        Me.combo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo4.FormattingEnabled = True
        Me.combo4.Items.AddRange(New Object() {"Kein", "0,5  %", "1,0  %", "1,5  %", "2,0  %", "2,5  %", "3,0  %", "3,5  %", "4,0  %"})
        Me.combo4.Location = New System.Drawing.Point(317, 68)
        Me.combo4.Name = "combo4"
        Me.combo4.Size = New System.Drawing.Size(85, 21)
        Me.combo4.TabIndex = 85
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(6, 71)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(139, 13)
        Me.Label87.TabIndex = 64
        Me.Label87.Text = "Kappungskirchensteuersatz"
        '
        'combo3
        '
        Me.combo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo3.FormattingEnabled = True
        Me.combo3.Items.AddRange(New Object() {"0  %", "8  %", "9  %"})
        Me.combo3.Location = New System.Drawing.Point(317, 41)
        Me.combo3.Name = "combo3"
        Me.combo3.Size = New System.Drawing.Size(85, 21)
        Me.combo3.TabIndex = 84
        '
        'combo2
        '
        Me.combo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo2.FormattingEnabled = True
        Me.combo2.Items.AddRange(New Object() {"Grundtarif", "Splittingtarif"})
        Me.combo2.Location = New System.Drawing.Point(317, 14)
        Me.combo2.Name = "combo2"
        Me.combo2.Size = New System.Drawing.Size(85, 21)
        Me.combo2.TabIndex = 83
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(6, 44)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(102, 13)
        Me.Label39.TabIndex = 44
        Me.Label39.Text = "Kirchensteuerpflicht"
        '
        'EstVErlustvortrag
        '
        Me.EstVErlustvortrag.DataType = GetType(Double)
        Me.EstVErlustvortrag.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.EstVErlustvortrag.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.EstVErlustvortrag.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.EstVErlustvortrag.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.EstVErlustvortrag.EmptyAsNull = True
        Me.EstVErlustvortrag.ErrorInfo.ShowErrorMessage = False
        Me.EstVErlustvortrag.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstVErlustvortrag.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.EstVErlustvortrag.Location = New System.Drawing.Point(317, 95)
        Me.EstVErlustvortrag.MaxLength = 3
        Me.EstVErlustvortrag.Name = "EstVErlustvortrag"
        Me.EstVErlustvortrag.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.EstVErlustvortrag.Size = New System.Drawing.Size(85, 21)
        Me.EstVErlustvortrag.TabIndex = 86
        Me.EstVErlustvortrag.Tag = Nothing
        Me.EstVErlustvortrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(6, 98)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(188, 13)
        Me.Label40.TabIndex = 37
        Me.Label40.Text = "Einkommensteuerlicher Verlustvortrag"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(6, 17)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(86, 13)
        Me.Label41.TabIndex = 36
        Me.Label41.Text = "Veranlagungsart"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(532, 590)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Privat II"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GroupBox16)
        Me.GroupBox8.Controls.Add(Me.Nübrige)
        Me.GroupBox8.Controls.Add(Me.Label83)
        Me.GroupBox8.Controls.Add(Me.NKap)
        Me.GroupBox8.Controls.Add(Me.Label82)
        Me.GroupBox8.Controls.Add(Me.SA)
        Me.GroupBox8.Controls.Add(Me.sonstigeEinkünfte)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.VuVübrige)
        Me.GroupBox8.Controls.Add(Me.VuVKap)
        Me.GroupBox8.Controls.Add(Me.Label22)
        Me.GroupBox8.Controls.Add(Me.Label23)
        Me.GroupBox8.Controls.Add(Me.Nachversteuerungsbetrag)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.ThesRücklage)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.LuF)
        Me.GroupBox8.Controls.Add(Me.SArbeit)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.Label12)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox8.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(456, 572)
        Me.GroupBox8.TabIndex = 18
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Gesellschaftereinkünfte"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label98)
        Me.GroupBox16.Controls.Add(Me.antGewSteu)
        Me.GroupBox16.Controls.Add(Me.Label86)
        Me.GroupBox16.Controls.Add(Me.GSEMessbetrag)
        Me.GroupBox16.Controls.Add(Me.GSE)
        Me.GroupBox16.Controls.Add(Me.Label13)
        Me.GroupBox16.Controls.Add(Me.Label14)
        Me.GroupBox16.Controls.Add(Me.BetGSE)
        Me.GroupBox16.Controls.Add(Me.Label93)
        Me.GroupBox16.Controls.Add(Me.Label94)
        Me.GroupBox16.Controls.Add(Me.combo10)
        Me.GroupBox16.Controls.Add(Me.HebsatzGSE)
        Me.GroupBox16.Controls.Add(Me.Label95)
        Me.GroupBox16.Controls.Add(Me.GewKorrektur)
        Me.GroupBox16.Controls.Add(Me.Label96)
        Me.GroupBox16.Controls.Add(Me.GSEvorGewSt)
        Me.GroupBox16.Controls.Add(Me.Label97)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox16.Location = New System.Drawing.Point(6, 29)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(443, 257)
        Me.GroupBox16.TabIndex = 65
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Einkünfte aus Gewerbebetrieb"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(3, 151)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(156, 13)
        Me.Label98.TabIndex = 99
        Me.Label98.Text = "Einkünfte aus Gewerbebetrieb:"
        '
        'antGewSteu
        '
        Me.antGewSteu.DataType = GetType(Double)
        Me.antGewSteu.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.antGewSteu.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.antGewSteu.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.antGewSteu.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.antGewSteu.EmptyAsNull = True
        Me.antGewSteu.ErrorInfo.ShowErrorMessage = False
        Me.antGewSteu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.antGewSteu.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.antGewSteu.Location = New System.Drawing.Point(295, 231)
        Me.antGewSteu.MaxLength = 3
        Me.antGewSteu.Name = "antGewSteu"
        Me.antGewSteu.Size = New System.Drawing.Size(85, 21)
        Me.antGewSteu.TabIndex = 97
        Me.antGewSteu.Tag = Nothing
        Me.antGewSteu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Location = New System.Drawing.Point(3, 234)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(124, 13)
        Me.Label86.TabIndex = 98
        Me.Label86.Text = "anteilige Gewerbesteuer"
        '
        'GSEMessbetrag
        '
        Me.GSEMessbetrag.DataType = GetType(Double)
        Me.GSEMessbetrag.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GSEMessbetrag.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GSEMessbetrag.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GSEMessbetrag.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GSEMessbetrag.EmptyAsNull = True
        Me.GSEMessbetrag.ErrorInfo.ShowErrorMessage = False
        Me.GSEMessbetrag.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GSEMessbetrag.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GSEMessbetrag.Location = New System.Drawing.Point(295, 203)
        Me.GSEMessbetrag.MaxLength = 3
        Me.GSEMessbetrag.Name = "GSEMessbetrag"
        Me.GSEMessbetrag.Size = New System.Drawing.Size(85, 21)
        Me.GSEMessbetrag.TabIndex = 96
        Me.GSEMessbetrag.Tag = Nothing
        Me.GSEMessbetrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GSE
        '
        Me.GSE.DataType = GetType(Double)
        Me.GSE.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GSE.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GSE.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GSE.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GSE.EmptyAsNull = True
        Me.GSE.ErrorInfo.ShowErrorMessage = False
        Me.GSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GSE.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GSE.Location = New System.Drawing.Point(295, 176)
        Me.GSE.MaxLength = 3
        Me.GSE.Name = "GSE"
        Me.GSE.Size = New System.Drawing.Size(85, 21)
        Me.GSE.TabIndex = 95
        Me.GSE.Tag = Nothing
        Me.GSE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(3, 206)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(184, 13)
        Me.Label13.TabIndex = 94
        Me.Label13.Text = "anteiliger Gewerbesteuermessbetrag"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(3, 179)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(152, 13)
        Me.Label14.TabIndex = 93
        Me.Label14.Text = "Einkünfte aus Gewerbebetrieb"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(3, 48)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(107, 13)
        Me.Label93.TabIndex = 92
        Me.Label93.Text = "Ihre Beteiligung in %"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Location = New System.Drawing.Point(3, 26)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(59, 13)
        Me.Label94.TabIndex = 91
        Me.Label94.Text = "Eingabeart"
        '
        'combo10
        '
        Me.combo10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo10.FormattingEnabled = True
        Me.combo10.Items.AddRange(New Object() {"Einkünfte berechnen", "Einkünfte eingeben"})
        Me.combo10.Location = New System.Drawing.Point(296, 18)
        Me.combo10.Name = "combo10"
        Me.combo10.Size = New System.Drawing.Size(143, 21)
        Me.combo10.TabIndex = 83
        '
        'HebsatzGSE
        '
        Me.HebsatzGSE.DataType = GetType(Double)
        Me.HebsatzGSE.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HebsatzGSE.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HebsatzGSE.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HebsatzGSE.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HebsatzGSE.EmptyAsNull = True
        Me.HebsatzGSE.ErrorInfo.ShowErrorMessage = False
        Me.HebsatzGSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HebsatzGSE.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HebsatzGSE.Location = New System.Drawing.Point(295, 126)
        Me.HebsatzGSE.MaxLength = 3
        Me.HebsatzGSE.Name = "HebsatzGSE"
        Me.HebsatzGSE.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.HebsatzGSE.Size = New System.Drawing.Size(85, 21)
        Me.HebsatzGSE.TabIndex = 89
        Me.HebsatzGSE.Tag = Nothing
        Me.HebsatzGSE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(3, 129)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(52, 13)
        Me.Label95.TabIndex = 90
        Me.Label95.Text = "Hebesatz"
        '
        'GewKorrektur
        '
        Me.GewKorrektur.DataType = GetType(Double)
        Me.GewKorrektur.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewKorrektur.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewKorrektur.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewKorrektur.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewKorrektur.EmptyAsNull = True
        Me.GewKorrektur.ErrorInfo.ShowErrorMessage = False
        Me.GewKorrektur.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GewKorrektur.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewKorrektur.Location = New System.Drawing.Point(295, 99)
        Me.GewKorrektur.MaxLength = 3
        Me.GewKorrektur.Name = "GewKorrektur"
        Me.GewKorrektur.Size = New System.Drawing.Size(85, 21)
        Me.GewKorrektur.TabIndex = 87
        Me.GewKorrektur.Tag = Nothing
        Me.GewKorrektur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(3, 102)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(242, 13)
        Me.Label96.TabIndex = 88
    End Sub

End Class
