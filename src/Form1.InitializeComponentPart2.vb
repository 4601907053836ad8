Partial Class Form1
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'TabPage1
        '
        Me.TabPage1.Size = New System.Drawing.Size(532, 590)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Grunddaten"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.groupbox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(448, 578)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Gesamtübersicht"
        '
        'groupbox5
        '
        Me.groupbox5.Controls.Add(Me.GroupBox6)
        Me.groupbox5.Controls.Add(Me.Label8)
        Me.groupbox5.Controls.Add(Me.Körperschaftsteuerguthaben)
        Me.groupbox5.Controls.Add(Me.KöstVerlustvortrag)
        Me.groupbox5.Controls.Add(Me.Label11)
        Me.groupbox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.groupbox5.Location = New System.Drawing.Point(6, 426)
        Me.groupbox5.Name = "groupbox5"
        Me.groupbox5.Size = New System.Drawing.Size(431, 146)
        Me.groupbox5.TabIndex = 18
        Me.groupbox5.TabStop = False
        Me.groupbox5.Text = "Körperschaftsteuer"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.AusschüttungEuro)
        Me.GroupBox6.Controls.Add(Me.AusschüttungProz)
        Me.GroupBox6.Controls.Add(Me.RadioButton2)
        Me.GroupBox6.Controls.Add(Me.RadioButton1)
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(6, 68)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(405, 74)
        Me.GroupBox6.TabIndex = 43
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Gewinnausschüttung"
        '
        'AusschüttungEuro
        '
        Me.AusschüttungEuro.DataType = GetType(Double)
        Me.AusschüttungEuro.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AusschüttungEuro.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AusschüttungEuro.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AusschüttungEuro.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AusschüttungEuro.EmptyAsNull = True
        Me.AusschüttungEuro.ErrorInfo.ShowErrorMessage = False
        Me.AusschüttungEuro.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AusschüttungEuro.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AusschüttungEuro.Location = New System.Drawing.Point(311, 40)
        Me.AusschüttungEuro.MaxLength = 3
        Me.AusschüttungEuro.Name = "AusschüttungEuro"
        Me.AusschüttungEuro.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.AusschüttungEuro.Size = New System.Drawing.Size(85, 21)
        Me.AusschüttungEuro.TabIndex = 18
        Me.AusschüttungEuro.Tag = Nothing
        Me.AusschüttungEuro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AusschüttungProz
        '
        Me.AusschüttungProz.DataType = GetType(Double)
        Me.AusschüttungProz.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AusschüttungProz.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AusschüttungProz.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AusschüttungProz.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AusschüttungProz.EmptyAsNull = True
        Me.AusschüttungProz.ErrorInfo.ShowErrorMessage = False
        Me.AusschüttungProz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AusschüttungProz.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AusschüttungProz.Location = New System.Drawing.Point(311, 13)
        Me.AusschüttungProz.MaxLength = 3
        Me.AusschüttungProz.Name = "AusschüttungProz"
        Me.AusschüttungProz.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.AusschüttungProz.Size = New System.Drawing.Size(85, 21)
        Me.AusschüttungProz.TabIndex = 16
        Me.AusschüttungProz.Tag = Nothing
        Me.AusschüttungProz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(6, 40)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(82, 17)
        Me.RadioButton2.TabIndex = 17
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Angabe in €"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(6, 17)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(199, 17)
        Me.RadioButton1.TabIndex = 15
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Angabe in % vom Jahresüberschuss"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(264, 13)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "Körperschaftsteuerguthaben zum Ende des Vorjahres"
        '
        'Körperschaftsteuerguthaben
        '
        Me.Körperschaftsteuerguthaben.DataType = GetType(Double)
        Me.Körperschaftsteuerguthaben.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Körperschaftsteuerguthaben.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Körperschaftsteuerguthaben.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Körperschaftsteuerguthaben.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Körperschaftsteuerguthaben.EmptyAsNull = True
        Me.Körperschaftsteuerguthaben.ErrorInfo.ShowErrorMessage = False
        Me.Körperschaftsteuerguthaben.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Körperschaftsteuerguthaben.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Körperschaftsteuerguthaben.Location = New System.Drawing.Point(317, 41)
        Me.Körperschaftsteuerguthaben.MaxLength = 3
        Me.Körperschaftsteuerguthaben.Name = "Körperschaftsteuerguthaben"
        Me.Körperschaftsteuerguthaben.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.Körperschaftsteuerguthaben.Size = New System.Drawing.Size(85, 21)
        Me.Körperschaftsteuerguthaben.TabIndex = 14
        Me.Körperschaftsteuerguthaben.Tag = Nothing
        Me.Körperschaftsteuerguthaben.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KöstVerlustvortrag
        '
        Me.KöstVerlustvortrag.DataType = GetType(Double)
        Me.KöstVerlustvortrag.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.KöstVerlustvortrag.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.KöstVerlustvortrag.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.KöstVerlustvortrag.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.KöstVerlustvortrag.EmptyAsNull = True
        Me.KöstVerlustvortrag.ErrorInfo.ShowErrorMessage = False
        Me.KöstVerlustvortrag.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KöstVerlustvortrag.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.KöstVerlustvortrag.Location = New System.Drawing.Point(317, 14)
        Me.KöstVerlustvortrag.MaxLength = 3
        Me.KöstVerlustvortrag.Name = "KöstVerlustvortrag"
        Me.KöstVerlustvortrag.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.KöstVerlustvortrag.Size = New System.Drawing.Size(85, 21)
        Me.KöstVerlustvortrag.TabIndex = 13
        Me.KöstVerlustvortrag.Tag = Nothing
        Me.KöstVerlustvortrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 13)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Verlustvortrag"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Hebesatz)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Gewverlustvortrag)
        Me.GroupBox4.Controls.Add(Me.GesKürzung)
        Me.GroupBox4.Controls.Add(Me.Hinzu)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(6, 300)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(431, 120)
        Me.GroupBox4.TabIndex = 17
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Gewerbesteuer"
        '
        'Hebesatz
        '
        Me.Hebesatz.DataType = GetType(Double)
        Me.Hebesatz.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Hebesatz.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Hebesatz.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Hebesatz.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Hebesatz.EmptyAsNull = True
        Me.Hebesatz.ErrorInfo.ShowErrorMessage = False
        Me.Hebesatz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hebesatz.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Hebesatz.Location = New System.Drawing.Point(317, 95)
        Me.Hebesatz.MaxLength = 3
        Me.Hebesatz.Name = "Hebesatz"
        Me.Hebesatz.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.Hebesatz.PostValidation.Inherit = C1.Win.C1Input.PostValidationInheritFlags.CaseSensitive
        Me.Hebesatz.Size = New System.Drawing.Size(85, 21)
        Me.Hebesatz.TabIndex = 12
        Me.Hebesatz.Tag = Nothing
        Me.Hebesatz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 13)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Kürzungen"
        '
        'Gewverlustvortrag
        '
        Me.Gewverlustvortrag.DataType = GetType(Double)
        Me.Gewverlustvortrag.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Gewverlustvortrag.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Gewverlustvortrag.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Gewverlustvortrag.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Gewverlustvortrag.EmptyAsNull = True
        Me.Gewverlustvortrag.ErrorInfo.ShowErrorMessage = False
        Me.Gewverlustvortrag.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gewverlustvortrag.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Gewverlustvortrag.Location = New System.Drawing.Point(317, 68)
        Me.Gewverlustvortrag.MaxLength = 3
        Me.Gewverlustvortrag.Name = "Gewverlustvortrag"
        Me.Gewverlustvortrag.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.Gewverlustvortrag.Size = New System.Drawing.Size(85, 21)
        Me.Gewverlustvortrag.TabIndex = 11
        Me.Gewverlustvortrag.Tag = Nothing
        Me.Gewverlustvortrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GesKürzung
        '
        Me.GesKürzung.DataType = GetType(Double)
        Me.GesKürzung.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GesKürzung.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesKürzung.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GesKürzung.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesKürzung.EmptyAsNull = True
        Me.GesKürzung.ErrorInfo.ShowErrorMessage = False
        Me.GesKürzung.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GesKürzung.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GesKürzung.Location = New System.Drawing.Point(317, 41)
        Me.GesKürzung.MaxLength = 3
        Me.GesKürzung.Name = "GesKürzung"
        Me.GesKürzung.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.GesKürzung.Size = New System.Drawing.Size(85, 21)
        Me.GesKürzung.TabIndex = 10
        Me.GesKürzung.Tag = Nothing
        Me.GesKürzung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Hinzu
        '
        Me.Hinzu.DataType = GetType(Double)
        Me.Hinzu.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Hinzu.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Hinzu.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Hinzu.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Hinzu.EmptyAsNull = True
        Me.Hinzu.ErrorInfo.ShowErrorMessage = False
        Me.Hinzu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hinzu.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Hinzu.Location = New System.Drawing.Point(317, 14)
        Me.Hinzu.MaxLength = 3
        Me.Hinzu.Name = "Hinzu"
        Me.Hinzu.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.Hinzu.Size = New System.Drawing.Size(85, 21)
        Me.Hinzu.TabIndex = 9
        Me.Hinzu.Tag = Nothing
        Me.Hinzu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Hebesatz"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(6, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Verlustvortrag"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(6, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 13)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Hinzurechnungen"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Beteiligung)
        Me.GroupBox3.Controls.Add(Me.Label91)
        Me.GroupBox3.Controls.Add(Me.Bilanzkorrektur)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.GroupBox11)
        Me.GroupBox3.Controls.Add(Me.stfrErträge)
        Me.GroupBox3.Controls.Add(Me.nabzBA)
        Me.GroupBox3.Controls.Add(Me.Jahresüberschuss)
        Me.GroupBox3.Controls.Add(Me.label60)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.label3)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.combo1)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(431, 274)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(6, 70)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(107, 13)
        Me.Label91.TabIndex = 47
        Me.Label91.Text = "Ihre Beteiligung in %"
        '
        'Bilanzkorrektur
        '
        Me.Bilanzkorrektur.DataType = GetType(Double)
        Me.Bilanzkorrektur.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Bilanzkorrektur.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Bilanzkorrektur.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Bilanzkorrektur.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Bilanzkorrektur.EmptyAsNull = True
        Me.Bilanzkorrektur.ErrorInfo.ShowErrorMessage = False
        Me.Bilanzkorrektur.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bilanzkorrektur.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Bilanzkorrektur.Location = New System.Drawing.Point(317, 247)
        Me.Bilanzkorrektur.MaxLength = 3
        Me.Bilanzkorrektur.Name = "Bilanzkorrektur"
        Me.Bilanzkorrektur.Size = New System.Drawing.Size(85, 21)
        Me.Bilanzkorrektur.TabIndex = 8
        Me.Bilanzkorrektur.Tag = Nothing
        Me.Bilanzkorrektur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(6, 250)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(155, 13)
        Me.Label33.TabIndex = 43
        Me.Label33.Text = "+- außerbilanzielle Korrekturen"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.GesZinsen)
        Me.GroupBox11.Controls.Add(Me.GesMiete)
        Me.GroupBox11.Controls.Add(Me.Gesgehalt)
        Me.GroupBox11.Controls.Add(Me.Label28)
        Me.GroupBox11.Controls.Add(Me.Label27)
        Me.GroupBox11.Controls.Add(Me.Label26)
        Me.GroupBox11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox11.Location = New System.Drawing.Point(6, 94)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(410, 91)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Gesellschafterleistungen"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(8, 70)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(112, 13)
        Me.Label28.TabIndex = 50
        Me.Label28.Text = "~ Aufwand für Zinsen"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(8, 45)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(174, 13)
        Me.Label27.TabIndex = 49
        Me.Label27.Text = "~ Aufwand für Miete-/Pacht an Sie"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(8, 18)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(196, 13)
        Me.Label26.TabIndex = 48
        Me.Label26.Text = "~ Aufwand für Ihr Gesellschaftergehalt"
        '
        'stfrErträge
        '
        Me.stfrErträge.DataType = GetType(Double)
        Me.stfrErträge.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.stfrErträge.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.stfrErträge.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.stfrErträge.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.stfrErträge.EmptyAsNull = True
        Me.stfrErträge.ErrorInfo.ShowErrorMessage = False
        Me.stfrErträge.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stfrErträge.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.stfrErträge.Location = New System.Drawing.Point(317, 220)
        Me.stfrErträge.MaxLength = 3
        Me.stfrErträge.Name = "stfrErträge"
        Me.stfrErträge.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.stfrErträge.Size = New System.Drawing.Size(85, 21)
        Me.stfrErträge.TabIndex = 7
        Me.stfrErträge.Tag = Nothing
        Me.stfrErträge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'label60
        '
        Me.label60.AutoSize = True
        Me.label60.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label60.Location = New System.Drawing.Point(6, 223)
        Me.label60.Name = "label60"
        Me.label60.Size = New System.Drawing.Size(114, 13)
        Me.label60.TabIndex = 38
        Me.label60.Text = "./. steuerfreie Erträge"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(6, 196)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(262, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "nicht abzugsfähige Betriebsausgaben (ohne Steuern)"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label3.Location = New System.Drawing.Point(6, 43)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(93, 13)
        Me.label3.TabIndex = 36
        Me.label3.Text = "Jahresüberschuss"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(6, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 13)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Veranlagungsjahr"
        '
        'combo1
        '
        Me.combo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo1.FormattingEnabled = True
        Me.combo1.Items.AddRange(New Object() {"2004", "2005", "2006", "2007", "2008", "2009", "2010", "2011", "2012", "2013", "2014", "2015", "2016"})
        Me.combo1.Location = New System.Drawing.Point(317, 14)
        Me.combo1.Name = "combo1"
        Me.combo1.Size = New System.Drawing.Size(65, 21)
        Me.combo1.TabIndex = 1
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(532, 590)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Steueraufwand"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label85)
        Me.GroupBox12.Controls.Add(Me.KorrSteuern)
        Me.GroupBox12.Controls.Add(Me.Label84)
        Me.GroupBox12.Controls.Add(Me.SoliVorjahre)
        Me.GroupBox12.Controls.Add(Me.Label81)
        Me.GroupBox12.Controls.Add(Me.GewStab2008)
        Me.GroupBox12.Controls.Add(Me.GewStbis2007)
        Me.GroupBox12.Controls.Add(Me.Label36)
        Me.GroupBox12.Controls.Add(Me.Label35)
        Me.GroupBox12.Controls.Add(Me.Label34)
        Me.GroupBox12.Controls.Add(Me.GewStVz)
        Me.GroupBox12.Controls.Add(Me.SoliVz)
        Me.GroupBox12.Controls.Add(Me.Label44)
        Me.GroupBox12.Controls.Add(Me.Label45)
        Me.GroupBox12.Controls.Add(Me.KöstVorjahre)
        Me.GroupBox12.Controls.Add(Me.KöstVz)
        Me.GroupBox12.Controls.Add(Me.Label46)
        Me.GroupBox12.Controls.Add(Me.Label47)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(338, 266)
        Me.GroupBox12.TabIndex = 18
        Me.GroupBox12.TabStop = False
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(242, 200)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(85, 18)
        Me.Label85.TabIndex = 100
        Me.Label85.Text = vbCrLf
        '
        'KorrSteuern
        '
        Me.KorrSteuern.DataType = GetType(Double)
        Me.KorrSteuern.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.KorrSteuern.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.KorrSteuern.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.KorrSteuern.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.KorrSteuern.EmptyAsNull = True
        Me.KorrSteuern.Enabled = False
        Me.KorrSteuern.ErrorInfo.ShowErrorMessage = False
        Me.KorrSteuern.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KorrSteuern.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.KorrSteuern.Location = New System.Drawing.Point(242, 221)
        Me.KorrSteuern.MaxLength = 3
        Me.KorrSteuern.Name = "KorrSteuern"
        Me.KorrSteuern.ReadOnly = True
        Me.KorrSteuern.Size = New System.Drawing.Size(85, 21)
        Me.KorrSteuern.TabIndex = 69
        Me.KorrSteuern.TabStop = False
        Me.KorrSteuern.Tag = Nothing
        Me.KorrSteuern.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(6, 224)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(161, 13)
        Me.Label84.TabIndex = 68
        Me.Label84.Text = "Korrekturbetrag Steueraufwand"
        '
        'SoliVorjahre
        '
        Me.SoliVorjahre.DataType = GetType(Double)
        Me.SoliVorjahre.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.SoliVorjahre.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SoliVorjahre.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.SoliVorjahre.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SoliVorjahre.EmptyAsNull = True
        Me.SoliVorjahre.ErrorInfo.ShowErrorMessage = False
        Me.SoliVorjahre.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoliVorjahre.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.SoliVorjahre.Location = New System.Drawing.Point(242, 95)
        Me.SoliVorjahre.MaxLength = 3
        Me.SoliVorjahre.Name = "SoliVorjahre"
        Me.SoliVorjahre.Size = New System.Drawing.Size(85, 21)
        Me.SoliVorjahre.TabIndex = 22
        Me.SoliVorjahre.Tag = Nothing
        Me.SoliVorjahre.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(6, 98)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(117, 13)
        Me.Label81.TabIndex = 66
        Me.Label81.Text = "Aufwand Soli- Vorjahre"
        '
        'GewStab2008
        '
        Me.GewStab2008.DataType = GetType(Double)
        Me.GewStab2008.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewStab2008.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewStab2008.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewStab2008.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewStab2008.EmptyAsNull = True
        Me.GewStab2008.ErrorInfo.ShowErrorMessage = False
        Me.GewStab2008.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GewStab2008.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewStab2008.Location = New System.Drawing.Point(242, 176)
        Me.GewStab2008.MaxLength = 3
        Me.GewStab2008.Name = "GewStab2008"
        Me.GewStab2008.Size = New System.Drawing.Size(85, 21)
        Me.GewStab2008.TabIndex = 25
        Me.GewStab2008.Tag = Nothing
        Me.GewStab2008.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GewStbis2007
        '
        Me.GewStbis2007.DataType = GetType(Double)
        Me.GewStbis2007.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewStbis2007.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewStbis2007.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewStbis2007.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewStbis2007.EmptyAsNull = True
        Me.GewStbis2007.ErrorInfo.ShowErrorMessage = False
        Me.GewStbis2007.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GewStbis2007.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewStbis2007.Location = New System.Drawing.Point(242, 149)
        Me.GewStbis2007.MaxLength = 3
        Me.GewStbis2007.Name = "GewStbis2007"
        Me.GewStbis2007.Size = New System.Drawing.Size(85, 21)
        Me.GewStbis2007.TabIndex = 24
        Me.GewStbis2007.Tag = Nothing
        Me.GewStbis2007.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(6, 177)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(217, 13)
        Me.Label36.TabIndex = 63
        Me.Label36.Text = "Gewerbesteueraufwand Vorjahre (ab 2008)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(6, 152)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(218, 13)
        Me.Label35.TabIndex = 62
        Me.Label35.Text = "Gewerbesteueraufwand Vorjahre (bis 2007)"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(6, 125)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(208, 13)
        Me.Label34.TabIndex = 49
        Me.Label34.Text = "Gewerbesteueraufwand Vorauszahlungen"
        '
        'GewStVz
        '
        Me.GewStVz.DataType = GetType(Double)
        Me.GewStVz.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewStVz.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewStVz.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewStVz.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewStVz.EmptyAsNull = True
        Me.GewStVz.ErrorInfo.ShowErrorMessage = False
        Me.GewStVz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GewStVz.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewStVz.Location = New System.Drawing.Point(242, 122)
        Me.GewStVz.MaxLength = 3
        Me.GewStVz.Name = "GewStVz"
        Me.GewStVz.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.GewStVz.Size = New System.Drawing.Size(85, 21)
        Me.GewStVz.TabIndex = 23
        Me.GewStVz.Tag = Nothing
        Me.GewStVz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SoliVz
        '
        Me.SoliVz.DataType = GetType(Double)
        Me.SoliVz.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.SoliVz.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SoliVz.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.SoliVz.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SoliVz.EmptyAsNull = True
        Me.SoliVz.ErrorInfo.ShowErrorMessage = False
        Me.SoliVz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoliVz.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.SoliVz.Location = New System.Drawing.Point(242, 68)
        Me.SoliVz.MaxLength = 3
        Me.SoliVz.Name = "SoliVz"
        Me.SoliVz.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.SoliVz.Size = New System.Drawing.Size(85, 21)
        Me.SoliVz.TabIndex = 21
        Me.SoliVz.Tag = Nothing
        Me.SoliVz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(6, 71)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(158, 13)
        Me.Label44.TabIndex = 45
        Me.Label44.Text = "Aufwand Soli- Vorauszahlungen"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(6, 71)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(0, 13)
        Me.Label45.TabIndex = 44
        '
        'KöstVorjahre
        '
        Me.KöstVorjahre.DataType = GetType(Double)
        Me.KöstVorjahre.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.KöstVorjahre.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.KöstVorjahre.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.KöstVorjahre.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.KöstVorjahre.EmptyAsNull = True
        Me.KöstVorjahre.ErrorInfo.ShowErrorMessage = False
        Me.KöstVorjahre.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KöstVorjahre.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.KöstVorjahre.Location = New System.Drawing.Point(242, 41)
        Me.KöstVorjahre.MaxLength = 3
        Me.KöstVorjahre.Name = "KöstVorjahre"
        Me.KöstVorjahre.Size = New System.Drawing.Size(85, 21)
        Me.KöstVorjahre.TabIndex = 20
        Me.KöstVorjahre.Tag = Nothing
        Me.KöstVorjahre.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KöstVz
        '
        Me.KöstVz.DataType = GetType(Double)
        Me.KöstVz.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.KöstVz.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.KöstVz.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.KöstVz.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.KöstVz.EmptyAsNull = True
        Me.KöstVz.ErrorInfo.ShowErrorMessage = False
        Me.KöstVz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KöstVz.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.KöstVz.Location = New System.Drawing.Point(242, 14)
        Me.KöstVz.MaxLength = 3
        Me.KöstVz.Name = "KöstVz"
        Me.KöstVz.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
        Me.KöstVz.Size = New System.Drawing.Size(85, 21)
        Me.KöstVz.TabIndex = 19
        Me.KöstVz.Tag = Nothing
        Me.KöstVz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(6, 44)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(186, 13)
        Me.Label46.TabIndex = 37
        Me.Label46.Text = "Körperschaftsteueraufwand Vorjahre"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(6, 17)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(230, 13)
        Me.Label47.TabIndex = 36
        Me.Label47.Text = "Körperschaftsteueraufwand Vorauszahlungen "
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox14)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(532, 590)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Zinsschranke"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.GroupBox7)
        Me.GroupBox14.Controls.Add(Me.Afa)
        Me.GroupBox14.Controls.Add(Me.Label31)
        Me.GroupBox14.Controls.Add(Me.Zinsaufwand)
        Me.GroupBox14.Controls.Add(Me.Zinsertrag)
        Me.GroupBox14.Controls.Add(Me.Label29)
        Me.GroupBox14.Controls.Add(Me.Label30)
        Me.GroupBox14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox14.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(247, 225)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Zinsschranke (Optional)"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.EBITDA_Vortrag)
        Me.GroupBox7.Controls.Add(Me.Zinsvortrag)
        Me.GroupBox7.Controls.Add(Me.rb4)
        Me.GroupBox7.Controls.Add(Me.rb3)
        Me.GroupBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox7.Location = New System.Drawing.Point(6, 122)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(235, 97)
        Me.GroupBox7.TabIndex = 107
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Vorträge"
        '
        'EBITDA_Vortrag
        '
        Me.EBITDA_Vortrag.DataType = GetType(Double)
        Me.EBITDA_Vortrag.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.EBITDA_Vortrag.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.EBITDA_Vortrag.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.EBITDA_Vortrag.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
                    Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.EBITDA_Vortrag.EmptyAsNull = True
        Me.EBITDA_Vortrag.ErrorInfo.ShowErrorMessage = False
        Me.EBITDA_Vortrag.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EBITDA_Vortrag.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.EBITDA_Vortrag.Location = New System.Drawing.Point(129, 44)
        Me.EBITDA_Vortrag.MaxLength = 3
        Me.EBITDA_Vortrag.Name = "EBITDA_Vortrag"
        Me.EBITDA_Vortrag.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.F9 Or C1.Win.C1Input.NumericInputKeyFlags.Minus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.Plus) _
                    Or C1.Win.C1Input.NumericInputKeyFlags.X), C1.Win.C1Input.NumericInputKeyFlags)
    End Sub

End Class
