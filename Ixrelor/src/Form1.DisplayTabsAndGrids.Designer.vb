Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'TabPage8
        '
        Me.TabPage8.Size = New System.Drawing.Size(390, 441)
        Me.TabPage8.TabIndex = 6
        Me.TabPage8.Text = "宛先表示設定"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(219, 410)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 23)
        Me.Button16.TabIndex = 31
        Me.Button16.Text = "戻る"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(300, 410)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 29
        Me.Button12.Text = "保存"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.ForeColor = System.Drawing.Color.White
        Me.CheckBox19.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(119, 17)
        Me.CheckBox19.TabIndex = 28
        Me.CheckBox19.Text = "宛名を太字にする"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.ForeColor = System.Drawing.Color.White
        Me.CheckBox18.Location = New System.Drawing.Point(22, 186)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(119, 17)
        Me.CheckBox18.TabIndex = 27
        Me.CheckBox18.Text = "住所を太字にする"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.ForeColor = System.Drawing.Color.White
        Me.CheckBox17.Location = New System.Drawing.Point(22, 166)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(145, 17)
        Me.CheckBox17.TabIndex = 26
        Me.CheckBox17.Text = "郵便番号を太字にする"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton18)
        Me.GroupBox5.Controls.Add(Me.RadioButton17)
        Me.GroupBox5.Controls.Add(Me.RadioButton16)
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Location = New System.Drawing.Point(11, 60)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(243, 94)
        Me.GroupBox5.TabIndex = 25
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "住所2配置"
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(12, 65)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(106, 17)
        Me.RadioButton18.TabIndex = 2
        Me.RadioButton18.Text = "末尾に合わせる"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(12, 42)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(106, 17)
        Me.RadioButton17.TabIndex = 1
        Me.RadioButton17.Text = "中央に合わせる"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Checked = True
        Me.RadioButton16.Location = New System.Drawing.Point(12, 19)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(106, 17)
        Me.RadioButton16.TabIndex = 0
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "先頭に合わせる"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.ForeColor = System.Drawing.Color.White
        Me.CheckBox15.Location = New System.Drawing.Point(22, 35)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(182, 17)
        Me.CheckBox15.TabIndex = 24
        Me.CheckBox15.Text = "住所の文字を自動変換しない"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.ForeColor = System.Drawing.Color.White
        Me.CheckBox13.Location = New System.Drawing.Point(22, 15)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(189, 17)
        Me.CheckBox13.TabIndex = 23
        Me.CheckBox13.Text = "住所1の自動改行を無効にする"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.DimGray
        Me.TabPage9.Controls.Add(Me.Button15)
        Me.TabPage9.Controls.Add(Me.Button13)
        Me.TabPage9.Controls.Add(Me.CheckBox22)
        Me.TabPage9.Controls.Add(Me.CheckBox21)
        Me.TabPage9.Controls.Add(Me.CheckBox20)
        Me.TabPage9.Controls.Add(Me.GroupBox6)
        Me.TabPage9.Controls.Add(Me.CheckBox16)
        Me.TabPage9.Controls.Add(Me.CheckBox14)
        Me.TabPage9.Location = New System.Drawing.Point(4, 23)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(390, 441)
        Me.TabPage9.TabIndex = 7
        Me.TabPage9.Text = "差出人表示設定"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(219, 410)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 23)
        Me.Button15.TabIndex = 33
        Me.Button15.Text = "戻る"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(300, 410)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 32
        Me.Button13.Text = "保存"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.ForeColor = System.Drawing.Color.White
        Me.CheckBox22.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(145, 17)
        Me.CheckBox22.TabIndex = 31
        Me.CheckBox22.Text = "差出人名を太字にする"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.ForeColor = System.Drawing.Color.White
        Me.CheckBox21.Location = New System.Drawing.Point(22, 186)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(158, 17)
        Me.CheckBox21.TabIndex = 30
        Me.CheckBox21.Text = "差出人住所を太字にする"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.ForeColor = System.Drawing.Color.White
        Me.CheckBox20.Location = New System.Drawing.Point(22, 166)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(184, 17)
        Me.CheckBox20.TabIndex = 29
        Me.CheckBox20.Text = "差出人郵便番号を太字にする"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadioButton21)
        Me.GroupBox6.Controls.Add(Me.RadioButton20)
        Me.GroupBox6.Controls.Add(Me.RadioButton19)
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        Me.GroupBox6.Location = New System.Drawing.Point(11, 60)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(281, 94)
        Me.GroupBox6.TabIndex = 28
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "差出人住所2配置"
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(11, 65)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(106, 17)
        Me.RadioButton21.TabIndex = 2
        Me.RadioButton21.Text = "末尾に合わせる"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(11, 42)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(106, 17)
        Me.RadioButton20.TabIndex = 1
        Me.RadioButton20.Text = "中央に合わせる"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Checked = True
        Me.RadioButton19.Location = New System.Drawing.Point(11, 19)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(106, 17)
        Me.RadioButton19.TabIndex = 0
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "先頭に合わせる"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.ForeColor = System.Drawing.Color.White
        Me.CheckBox16.Location = New System.Drawing.Point(22, 35)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(221, 17)
        Me.CheckBox16.TabIndex = 27
        Me.CheckBox16.Text = "差出人住所の文字を自動変換しない"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.ForeColor = System.Drawing.Color.White
        Me.CheckBox14.Location = New System.Drawing.Point(22, 15)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(228, 17)
        Me.CheckBox14.TabIndex = 26
        Me.CheckBox14.Text = "差出人住所1の自動改行を無効にする"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.DimGray
        Me.TabPage10.Controls.Add(Me.Button9)
        Me.TabPage10.Controls.Add(Me.Button14)
        Me.TabPage10.Controls.Add(Me.CheckBox23)
        Me.TabPage10.Controls.Add(Me.CheckBox9)
        Me.TabPage10.Location = New System.Drawing.Point(4, 23)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(390, 441)
        Me.TabPage10.TabIndex = 8
        Me.TabPage10.Text = "その他設定2"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(219, 410)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 30
        Me.Button9.Text = "戻る"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(300, 410)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 29
        Me.Button14.Text = "保存"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.ForeColor = System.Drawing.Color.White
        Me.CheckBox23.Location = New System.Drawing.Point(22, 15)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(182, 17)
        Me.CheckBox23.TabIndex = 28
        Me.CheckBox23.Text = "自動フリガナ入力を無効にする"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox9.ForeColor = System.Drawing.Color.White
        Me.CheckBox9.Location = New System.Drawing.Point(22, 37)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(311, 43)
        Me.CheckBox9.TabIndex = 27
        Me.CheckBox9.Text = "両面印刷対応プリンターで封筒の裏面に差出人も印刷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(用紙設定で封筒を選択したときのみ設定できま" & _
            "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "また、現在この機能の設定保存はできません)"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.TextBox18)
        Me.Panel1.Controls.Add(Me.TextBox16)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(398, 183)
        Me.Panel1.TabIndex = 35
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.DimGray
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.ForeColor = System.Drawing.Color.White
        Me.TextBox18.Location = New System.Drawing.Point(7, 32)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(371, 172)
        Me.TextBox18.TabIndex = 2
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.DimGray
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox16.ForeColor = System.Drawing.Color.White
        Me.TextBox16.Location = New System.Drawing.Point(7, 6)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(371, 15)
        Me.TextBox16.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.年賀はがき
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(25, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(325, 470)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Lavender
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.印刷DataGridViewCheckBoxColumn1, Me.名前DataGridViewTextBoxColumn1, Me.郵便番号DataGridViewTextBoxColumn1, Me.住所1DataGridViewTextBoxColumn1, Me.住所2DataGridViewTextBoxColumn1, Me.連名1DataGridViewTextBoxColumn1, Me.連名2DataGridViewTextBoxColumn1, Me.連名3DataGridViewTextBoxColumn1, Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn1, Me.敬称DataGridViewTextBoxColumn1, Me.敬称1DataGridViewTextBoxColumn1, Me.敬称2DataGridViewTextBoxColumn1, Me.敬称3DataGridViewTextBoxColumn1, Me.連1印刷DataGridViewCheckBoxColumn1, Me.連2印刷DataGridViewCheckBoxColumn1, Me.連3印刷DataGridViewCheckBoxColumn1, Me.差出人DataGridViewTextBoxColumn1, Me.差出人印刷DataGridViewCheckBoxColumn1, Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn1, Me.IDDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.DataGridView2.ContextMenuStrip = Me.ContextMenuStrip2
        Me.DataGridView2.DataSource = Me.住所録BindingSource1
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.NullValue = " "
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.DataGridView2.Location = New System.Drawing.Point(207, 171)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(396, 135)
        Me.DataGridView2.TabIndex = 2
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "五十音"
        Me.Column2.Frozen = True
        Me.Column2.HeaderText = "五十音"
        Me.Column2.Name = "Column2"
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Visible = False
        Me.Column2.Width = 70
        '
        '印刷DataGridViewCheckBoxColumn1
        '
        Me.印刷DataGridViewCheckBoxColumn1.DataPropertyName = "印刷"
        Me.印刷DataGridViewCheckBoxColumn1.Frozen = True
        Me.印刷DataGridViewCheckBoxColumn1.HeaderText = "印刷"
        Me.印刷DataGridViewCheckBoxColumn1.Name = "印刷DataGridViewCheckBoxColumn1"
        Me.印刷DataGridViewCheckBoxColumn1.Width = 40
        '
        '名前DataGridViewTextBoxColumn1
        '
        Me.名前DataGridViewTextBoxColumn1.DataPropertyName = "名前"
        Me.名前DataGridViewTextBoxColumn1.Frozen = True
        Me.名前DataGridViewTextBoxColumn1.HeaderText = "名前"
        Me.名前DataGridViewTextBoxColumn1.MaxInputLength = 50
        Me.名前DataGridViewTextBoxColumn1.Name = "名前DataGridViewTextBoxColumn1"
        Me.名前DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '郵便番号DataGridViewTextBoxColumn1
        '
        Me.郵便番号DataGridViewTextBoxColumn1.DataPropertyName = "郵便番号"
        Me.郵便番号DataGridViewTextBoxColumn1.HeaderText = "郵便番号"
        Me.郵便番号DataGridViewTextBoxColumn1.MaxInputLength = 7
        Me.郵便番号DataGridViewTextBoxColumn1.Name = "郵便番号DataGridViewTextBoxColumn1"
        Me.郵便番号DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.郵便番号DataGridViewTextBoxColumn1.Width = 85
        '
        '住所1DataGridViewTextBoxColumn1
        '
        Me.住所1DataGridViewTextBoxColumn1.DataPropertyName = "住所1"
        Me.住所1DataGridViewTextBoxColumn1.HeaderText = "住所1"
        Me.住所1DataGridViewTextBoxColumn1.MaxInputLength = 72
        Me.住所1DataGridViewTextBoxColumn1.Name = "住所1DataGridViewTextBoxColumn1"
        Me.住所1DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.住所1DataGridViewTextBoxColumn1.Width = 200
        '
        '住所2DataGridViewTextBoxColumn1
        '
        Me.住所2DataGridViewTextBoxColumn1.DataPropertyName = "住所2"
        Me.住所2DataGridViewTextBoxColumn1.HeaderText = "住所2"
        Me.住所2DataGridViewTextBoxColumn1.MaxInputLength = 54
        Me.住所2DataGridViewTextBoxColumn1.Name = "住所2DataGridViewTextBoxColumn1"
        Me.住所2DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.住所2DataGridViewTextBoxColumn1.Width = 200
        '
        '連名1DataGridViewTextBoxColumn1
        '
        Me.連名1DataGridViewTextBoxColumn1.DataPropertyName = "連名1"
        Me.連名1DataGridViewTextBoxColumn1.HeaderText = "連名1"
        Me.連名1DataGridViewTextBoxColumn1.MaxInputLength = 50
        Me.連名1DataGridViewTextBoxColumn1.Name = "連名1DataGridViewTextBoxColumn1"
        Me.連名1DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.連名1DataGridViewTextBoxColumn1.Width = 80
        '
        '連名2DataGridViewTextBoxColumn1
        '
        Me.連名2DataGridViewTextBoxColumn1.DataPropertyName = "連名2"
        Me.連名2DataGridViewTextBoxColumn1.HeaderText = "連名2"
        Me.連名2DataGridViewTextBoxColumn1.MaxInputLength = 50
        Me.連名2DataGridViewTextBoxColumn1.Name = "連名2DataGridViewTextBoxColumn1"
        Me.連名2DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.連名2DataGridViewTextBoxColumn1.Width = 80
        '
        '連名3DataGridViewTextBoxColumn1
        '
        Me.連名3DataGridViewTextBoxColumn1.DataPropertyName = "連名3"
        Me.連名3DataGridViewTextBoxColumn1.HeaderText = "連名3"
        Me.連名3DataGridViewTextBoxColumn1.MaxInputLength = 50
        Me.連名3DataGridViewTextBoxColumn1.Name = "連名3DataGridViewTextBoxColumn1"
        Me.連名3DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.連名3DataGridViewTextBoxColumn1.Width = 80
        '
        'ﾌﾘｶﾞﾅDataGridViewTextBoxColumn1
        '
        Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn1.DataPropertyName = "ﾌﾘｶﾞﾅ"
        Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn1.HeaderText = "ﾌﾘｶﾞﾅ"
        Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn1.MaxInputLength = 80
        Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn1.Name = "ﾌﾘｶﾞﾅDataGridViewTextBoxColumn1"
        Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '敬称DataGridViewTextBoxColumn1
        '
        Me.敬称DataGridViewTextBoxColumn1.DataPropertyName = "敬称"
        Me.敬称DataGridViewTextBoxColumn1.HeaderText = "敬称"
        Me.敬称DataGridViewTextBoxColumn1.Name = "敬称DataGridViewTextBoxColumn1"
        Me.敬称DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.敬称DataGridViewTextBoxColumn1.Width = 60
        '
        '敬称1DataGridViewTextBoxColumn1
        '
        Me.敬称1DataGridViewTextBoxColumn1.DataPropertyName = "敬称1"
        Me.敬称1DataGridViewTextBoxColumn1.HeaderText = "敬称1"
        Me.敬称1DataGridViewTextBoxColumn1.Name = "敬称1DataGridViewTextBoxColumn1"
        Me.敬称1DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.敬称1DataGridViewTextBoxColumn1.Width = 70
        '
        '敬称2DataGridViewTextBoxColumn1
        '
        Me.敬称2DataGridViewTextBoxColumn1.DataPropertyName = "敬称2"
        Me.敬称2DataGridViewTextBoxColumn1.HeaderText = "敬称2"
        Me.敬称2DataGridViewTextBoxColumn1.Name = "敬称2DataGridViewTextBoxColumn1"
        Me.敬称2DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.敬称2DataGridViewTextBoxColumn1.Width = 70
        '
        '敬称3DataGridViewTextBoxColumn1
        '
        Me.敬称3DataGridViewTextBoxColumn1.DataPropertyName = "敬称3"
        Me.敬称3DataGridViewTextBoxColumn1.HeaderText = "敬称3"
        Me.敬称3DataGridViewTextBoxColumn1.Name = "敬称3DataGridViewTextBoxColumn1"
        Me.敬称3DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.敬称3DataGridViewTextBoxColumn1.Width = 70
        '
        '連1印刷DataGridViewCheckBoxColumn1
        '
        Me.連1印刷DataGridViewCheckBoxColumn1.DataPropertyName = "連1印刷"
        Me.連1印刷DataGridViewCheckBoxColumn1.HeaderText = "連1印刷"
        Me.連1印刷DataGridViewCheckBoxColumn1.Name = "連1印刷DataGridViewCheckBoxColumn1"
        Me.連1印刷DataGridViewCheckBoxColumn1.Width = 60
        '
        '連2印刷DataGridViewCheckBoxColumn1
        '
        Me.連2印刷DataGridViewCheckBoxColumn1.DataPropertyName = "連2印刷"
        Me.連2印刷DataGridViewCheckBoxColumn1.HeaderText = "連2印刷"
        Me.連2印刷DataGridViewCheckBoxColumn1.Name = "連2印刷DataGridViewCheckBoxColumn1"
        Me.連2印刷DataGridViewCheckBoxColumn1.Width = 60
        '
        '連3印刷DataGridViewCheckBoxColumn1
        '
        Me.連3印刷DataGridViewCheckBoxColumn1.DataPropertyName = "連3印刷"
        Me.連3印刷DataGridViewCheckBoxColumn1.HeaderText = "連3印刷"
        Me.連3印刷DataGridViewCheckBoxColumn1.Name = "連3印刷DataGridViewCheckBoxColumn1"
        Me.連3印刷DataGridViewCheckBoxColumn1.Width = 60
        '
        '差出人DataGridViewTextBoxColumn1
        '
        Me.差出人DataGridViewTextBoxColumn1.DataPropertyName = "差出人"
        Me.差出人DataGridViewTextBoxColumn1.HeaderText = "差出人"
        Me.差出人DataGridViewTextBoxColumn1.Items.AddRange(New Object() {"差出人1", "差出人2", "差出人3", "差出人4", "差出人5", "差出人6", "差出人7", "差出人8", "差出人9", "差出人10", "差出人11", "差出人12", "差出人13", "差出人14", "差出人15", "差出人16", "差出人17", "差出人18", "差出人19", "差出人20"})
        Me.差出人DataGridViewTextBoxColumn1.Name = "差出人DataGridViewTextBoxColumn1"
        Me.差出人DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.差出人DataGridViewTextBoxColumn1.Width = 80
        '
        '差出人印刷DataGridViewCheckBoxColumn1
        '
        Me.差出人印刷DataGridViewCheckBoxColumn1.DataPropertyName = "差出人印刷"
        Me.差出人印刷DataGridViewCheckBoxColumn1.HeaderText = "差出人印刷"
        Me.差出人印刷DataGridViewCheckBoxColumn1.Name = "差出人印刷DataGridViewCheckBoxColumn1"
        Me.差出人印刷DataGridViewCheckBoxColumn1.Width = 80
        '
        'ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn1
        '
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn1.DataPropertyName = "ｸﾞﾙｰﾌﾟ"
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn1.HeaderText = "ｸﾞﾙｰﾌﾟ"
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn1.Name = "ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn1"
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn1.Width = 65
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IDDataGridViewTextBoxColumn1.Visible = False
        Me.IDDataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "種類"
        Me.DataGridViewTextBoxColumn1.HeaderText = "種類"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "部署"
        Me.DataGridViewTextBoxColumn2.HeaderText = "部署"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "役職"
        Me.DataGridViewTextBoxColumn3.HeaderText = "役職"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripComboBox3, Me.ToolStripComboBox4, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(227, 168)
        '
        'ToolStripMenuItem
        '
        Me.ToolStripMenuItem.Name = "ToolStripMenuItem"
        Me.ToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem.Text = "選択行を削除"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem4.Text = "選択行に印刷のチェックをつける"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem5.Text = "選択行の印刷のチェックをはずす"
        '
        'ToolStripComboBox3
        '
        Me.ToolStripComboBox3.Items.AddRange(New Object() {"差出人1", "差出人2", "差出人3", "差出人4", "差出人5", "差出人6", "差出人7", "差出人8", "差出人9", "差出人10", "差出人11", "差出人12", "差出人13", "差出人14", "差出人15", "差出人16", "差出人17", "差出人18", "差出人19", "差出人20"})
        Me.ToolStripComboBox3.Name = "ToolStripComboBox3"
        Me.ToolStripComboBox3.Size = New System.Drawing.Size(150, 23)
        Me.ToolStripComboBox3.Text = "選択行の差出人変更"
        '
        'ToolStripComboBox4
        '
        Me.ToolStripComboBox4.Name = "ToolStripComboBox4"
        Me.ToolStripComboBox4.Size = New System.Drawing.Size(150, 23)
        Me.ToolStripComboBox4.Text = "選択行のｸﾞﾙｰﾌﾟ変更"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem8.Text = "差出人印刷のチェックをつける"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem9.Text = "差出人印刷のチェックをはずす"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.印刷DataGridViewCheckBoxColumn, Me.名前DataGridViewTextBoxColumn, Me.郵便番号DataGridViewTextBoxColumn, Me.住所1DataGridViewTextBoxColumn, Me.住所2DataGridViewTextBoxColumn, Me.連名1DataGridViewTextBoxColumn, Me.連名2DataGridViewTextBoxColumn, Me.連名3DataGridViewTextBoxColumn, Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn, Me.敬称DataGridViewTextBoxColumn, Me.敬称1DataGridViewTextBoxColumn, Me.敬称2DataGridViewTextBoxColumn, Me.敬称3DataGridViewTextBoxColumn, Me.連1印刷DataGridViewCheckBoxColumn, Me.連2印刷DataGridViewCheckBoxColumn, Me.連3印刷DataGridViewCheckBoxColumn, Me.差出人DataGridViewTextBoxColumn, Me.差出人印刷DataGridViewCheckBoxColumn, Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn, Me.種類, Me.部署, Me.役職})
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.DataSource = Me.住所録BindingSource1
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.NullValue = " "
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.DataGridView1.Location = New System.Drawing.Point(207, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(396, 142)
        Me.DataGridView1.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "五十音"
        Me.Column1.Frozen = True
        Me.Column1.HeaderText = "五十音"
        Me.Column1.Name = "Column1"
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Visible = False
        Me.Column1.Width = 70
        '
        '印刷DataGridViewCheckBoxColumn
        '
        Me.印刷DataGridViewCheckBoxColumn.DataPropertyName = "印刷"
        Me.印刷DataGridViewCheckBoxColumn.Frozen = True
        Me.印刷DataGridViewCheckBoxColumn.HeaderText = "印刷"
        Me.印刷DataGridViewCheckBoxColumn.Name = "印刷DataGridViewCheckBoxColumn"
        Me.印刷DataGridViewCheckBoxColumn.Width = 40
        '
        '名前DataGridViewTextBoxColumn
        '
        Me.名前DataGridViewTextBoxColumn.DataPropertyName = "名前"
        Me.名前DataGridViewTextBoxColumn.Frozen = True
        Me.名前DataGridViewTextBoxColumn.HeaderText = "名前"
        Me.名前DataGridViewTextBoxColumn.MaxInputLength = 50
        Me.名前DataGridViewTextBoxColumn.Name = "名前DataGridViewTextBoxColumn"
        Me.名前DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '郵便番号DataGridViewTextBoxColumn
        '
        Me.郵便番号DataGridViewTextBoxColumn.DataPropertyName = "郵便番号"
        Me.郵便番号DataGridViewTextBoxColumn.HeaderText = "郵便番号"
        Me.郵便番号DataGridViewTextBoxColumn.MaxInputLength = 7
        Me.郵便番号DataGridViewTextBoxColumn.Name = "郵便番号DataGridViewTextBoxColumn"
        Me.郵便番号DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.郵便番号DataGridViewTextBoxColumn.Width = 85
        '
        '住所1DataGridViewTextBoxColumn
        '
        Me.住所1DataGridViewTextBoxColumn.DataPropertyName = "住所1"
        Me.住所1DataGridViewTextBoxColumn.HeaderText = "住所1"
        Me.住所1DataGridViewTextBoxColumn.MaxInputLength = 72
        Me.住所1DataGridViewTextBoxColumn.Name = "住所1DataGridViewTextBoxColumn"
        Me.住所1DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.住所1DataGridViewTextBoxColumn.Width = 200
        '
        '住所2DataGridViewTextBoxColumn
        '
        Me.住所2DataGridViewTextBoxColumn.DataPropertyName = "住所2"
        Me.住所2DataGridViewTextBoxColumn.HeaderText = "住所2"
        Me.住所2DataGridViewTextBoxColumn.MaxInputLength = 54
        Me.住所2DataGridViewTextBoxColumn.Name = "住所2DataGridViewTextBoxColumn"
        Me.住所2DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.住所2DataGridViewTextBoxColumn.Width = 200
        '
        '連名1DataGridViewTextBoxColumn
        '
        Me.連名1DataGridViewTextBoxColumn.DataPropertyName = "連名1"
        Me.連名1DataGridViewTextBoxColumn.HeaderText = "連名1"
        Me.連名1DataGridViewTextBoxColumn.MaxInputLength = 50
        Me.連名1DataGridViewTextBoxColumn.Name = "連名1DataGridViewTextBoxColumn"
        Me.連名1DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.連名1DataGridViewTextBoxColumn.Width = 80
        '
        '連名2DataGridViewTextBoxColumn
        '
        Me.連名2DataGridViewTextBoxColumn.DataPropertyName = "連名2"
        Me.連名2DataGridViewTextBoxColumn.HeaderText = "連名2"
        Me.連名2DataGridViewTextBoxColumn.MaxInputLength = 50
        Me.連名2DataGridViewTextBoxColumn.Name = "連名2DataGridViewTextBoxColumn"
        Me.連名2DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.連名2DataGridViewTextBoxColumn.Width = 80
        '
        '連名3DataGridViewTextBoxColumn
        '
        Me.連名3DataGridViewTextBoxColumn.DataPropertyName = "連名3"
        Me.連名3DataGridViewTextBoxColumn.HeaderText = "連名3"
        Me.連名3DataGridViewTextBoxColumn.MaxInputLength = 50
        Me.連名3DataGridViewTextBoxColumn.Name = "連名3DataGridViewTextBoxColumn"
        Me.連名3DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.連名3DataGridViewTextBoxColumn.Width = 80
        '
        'ﾌﾘｶﾞﾅDataGridViewTextBoxColumn
        '
        Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn.DataPropertyName = "ﾌﾘｶﾞﾅ"
        Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn.HeaderText = "ﾌﾘｶﾞﾅ"
        Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn.MaxInputLength = 80
        Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn.Name = "ﾌﾘｶﾞﾅDataGridViewTextBoxColumn"
        Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '敬称DataGridViewTextBoxColumn
        '
        Me.敬称DataGridViewTextBoxColumn.DataPropertyName = "敬称"
        Me.敬称DataGridViewTextBoxColumn.HeaderText = "敬称"
        Me.敬称DataGridViewTextBoxColumn.Name = "敬称DataGridViewTextBoxColumn"
        Me.敬称DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.敬称DataGridViewTextBoxColumn.Width = 60
        '
        '敬称1DataGridViewTextBoxColumn
        '
        Me.敬称1DataGridViewTextBoxColumn.DataPropertyName = "敬称1"
        Me.敬称1DataGridViewTextBoxColumn.HeaderText = "敬称1"
        Me.敬称1DataGridViewTextBoxColumn.Name = "敬称1DataGridViewTextBoxColumn"
        Me.敬称1DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.敬称1DataGridViewTextBoxColumn.Width = 70
        '
        '敬称2DataGridViewTextBoxColumn
        '
        Me.敬称2DataGridViewTextBoxColumn.DataPropertyName = "敬称2"
        Me.敬称2DataGridViewTextBoxColumn.HeaderText = "敬称2"
        Me.敬称2DataGridViewTextBoxColumn.Name = "敬称2DataGridViewTextBoxColumn"
        Me.敬称2DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.敬称2DataGridViewTextBoxColumn.Width = 70
        '
        '敬称3DataGridViewTextBoxColumn
        '
        Me.敬称3DataGridViewTextBoxColumn.DataPropertyName = "敬称3"
        Me.敬称3DataGridViewTextBoxColumn.HeaderText = "敬称3"
        Me.敬称3DataGridViewTextBoxColumn.Name = "敬称3DataGridViewTextBoxColumn"
        Me.敬称3DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.敬称3DataGridViewTextBoxColumn.Width = 70
        '
        '連1印刷DataGridViewCheckBoxColumn
        '
        Me.連1印刷DataGridViewCheckBoxColumn.DataPropertyName = "連1印刷"
        Me.連1印刷DataGridViewCheckBoxColumn.HeaderText = "連1印刷"
        Me.連1印刷DataGridViewCheckBoxColumn.Name = "連1印刷DataGridViewCheckBoxColumn"
        Me.連1印刷DataGridViewCheckBoxColumn.Width = 60
        '
        '連2印刷DataGridViewCheckBoxColumn
        '
        Me.連2印刷DataGridViewCheckBoxColumn.DataPropertyName = "連2印刷"
        Me.連2印刷DataGridViewCheckBoxColumn.HeaderText = "連2印刷"
        Me.連2印刷DataGridViewCheckBoxColumn.Name = "連2印刷DataGridViewCheckBoxColumn"
        Me.連2印刷DataGridViewCheckBoxColumn.Width = 60
        '
        '連3印刷DataGridViewCheckBoxColumn
        '
        Me.連3印刷DataGridViewCheckBoxColumn.DataPropertyName = "連3印刷"
        Me.連3印刷DataGridViewCheckBoxColumn.HeaderText = "連3印刷"
        Me.連3印刷DataGridViewCheckBoxColumn.Name = "連3印刷DataGridViewCheckBoxColumn"
        Me.連3印刷DataGridViewCheckBoxColumn.Width = 60
        '
        '差出人DataGridViewTextBoxColumn
        '
        Me.差出人DataGridViewTextBoxColumn.DataPropertyName = "差出人"
        Me.差出人DataGridViewTextBoxColumn.HeaderText = "差出人"
        Me.差出人DataGridViewTextBoxColumn.Items.AddRange(New Object() {"差出人1", "差出人2", "差出人3", "差出人4", "差出人5", "差出人6", "差出人7", "差出人8", "差出人9", "差出人10", "差出人11", "差出人12", "差出人13", "差出人14", "差出人15", "差出人16", "差出人17", "差出人18", "差出人19", "差出人20"})
        Me.差出人DataGridViewTextBoxColumn.Name = "差出人DataGridViewTextBoxColumn"
        Me.差出人DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.差出人DataGridViewTextBoxColumn.Width = 80
        '
        '差出人印刷DataGridViewCheckBoxColumn
        '
        Me.差出人印刷DataGridViewCheckBoxColumn.DataPropertyName = "差出人印刷"
        Me.差出人印刷DataGridViewCheckBoxColumn.HeaderText = "差出人印刷"
        Me.差出人印刷DataGridViewCheckBoxColumn.Name = "差出人印刷DataGridViewCheckBoxColumn"
        Me.差出人印刷DataGridViewCheckBoxColumn.Width = 80
        '
        'ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn
        '
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn.DataPropertyName = "ｸﾞﾙｰﾌﾟ"
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn.HeaderText = "ｸﾞﾙｰﾌﾟ"
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn.Name = "ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn"
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn.Width = 65
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IDDataGridViewTextBoxColumn.Visible = False
        Me.IDDataGridViewTextBoxColumn.Width = 80
        '
        '種類
        '
        Me.種類.DataPropertyName = "種類"
        Me.種類.HeaderText = "種類"
        Me.種類.Name = "種類"
        Me.種類.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.種類.Visible = False
        '
        '部署
        '
        Me.部署.DataPropertyName = "部署"
        Me.部署.HeaderText = "部署"
        Me.部署.Name = "部署"
        Me.部署.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '役職
        '
        Me.役職.DataPropertyName = "役職"
        Me.役職.HeaderText = "役職"
        Me.役職.Name = "役職"
        Me.役職.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripComboBox2, Me.ToolStripComboBox1, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripSeparator3, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(227, 240)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem1.Text = "選択行を削除"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem2.Text = "選択行に印刷のチェックをつける"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem3.Text = "選択行の印刷のチェックをはずす"
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.Items.AddRange(New Object() {"差出人1", "差出人2", "差出人3", "差出人4", "差出人5", "差出人6", "差出人7", "差出人8", "差出人9", "差出人10", "差出人11", "差出人12", "差出人13", "差出人14", "差出人15", "差出人16", "差出人17", "差出人18", "差出人19", "差出人20"})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(150, 23)
        Me.ToolStripComboBox2.Text = "選択行の差出人変更"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(150, 23)
        Me.ToolStripComboBox1.Text = "選択行のｸﾞﾙｰﾌﾟ変更"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem6.Text = "差出人印刷のチェックをつける"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem7.Text = "差出人印刷のチェックをはずす"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(223, 6)
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem10.Text = "選択行の下にカード挿入"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem11.Text = "選択行を1つ上に移動"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem12.Text = "選択行を1つ下に移動"
        '
        'BindingNavigator3
        '
        Me.BindingNavigator3.AddNewItem = Nothing
        Me.BindingNavigator3.BindingSource = Me.住所録BindingSource1
        Me.BindingNavigator3.CountItem = Nothing
        Me.BindingNavigator3.DeleteItem = Nothing
        Me.BindingNavigator3.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorPositionItem2})
        Me.BindingNavigator3.Location = New System.Drawing.Point(14, 30)
        Me.BindingNavigator3.MoveFirstItem = Nothing
        Me.BindingNavigator3.MoveLastItem = Nothing
        Me.BindingNavigator3.MoveNextItem = Nothing
        Me.BindingNavigator3.MovePreviousItem = Nothing
        Me.BindingNavigator3.Name = "BindingNavigator3"
        Me.BindingNavigator3.PositionItem = Me.BindingNavigatorPositionItem2
        Me.BindingNavigator3.Size = New System.Drawing.Size(64, 25)
        Me.BindingNavigator3.TabIndex = 35
        Me.BindingNavigator3.Text = "BindingNavigator3"
        '
        'BindingNavigatorPositionItem2
        '
        Me.BindingNavigatorPositionItem2.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem2.AutoSize = False
        Me.BindingNavigatorPositionItem2.Name = "BindingNavigatorPositionItem2"
        Me.BindingNavigatorPositionItem2.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem2.Text = "0"
        Me.BindingNavigatorPositionItem2.ToolTipText = "現在の場所"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.LightGray
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.住所録BindingSource1, "ID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox26.ForeColor = System.Drawing.Color.Black
        Me.TextBox26.Location = New System.Drawing.Point(94, 33)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(21, 20)
        Me.TextBox26.TabIndex = 34
        Me.TextBox26.TabStop = False
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.住所録BindingSource1, "ｸﾞﾙｰﾌﾟ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBox2.Location = New System.Drawing.Point(14, 65)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox2.TabIndex = 40
        Me.ComboBox2.TabStop = False
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(14, 97)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(158, 20)
        Me.TextBox39.TabIndex = 42
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripButton13, Me.ToolStripButton14, Me.ToolStripSeparator4, Me.ToolStripButton17, Me.ToolStripButton18, Me.ToolStripButton19, Me.ToolStripButton20, Me.ToolStripButton21, Me.ToolStripButton22, Me.ToolStripButton23, Me.ToolStripButton24, Me.ToolStripSplitButton5})
        Me.ToolStrip2.Location = New System.Drawing.Point(3, 0)
        Me.ToolStrip2.MinimumSize = New System.Drawing.Size(90, 41)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(528, 41)
        Me.ToolStrip2.TabIndex = 1
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.ReadOnly = True
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(60, 41)
        Me.ToolStripTextBox1.Text = "全カード"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.AutoSize = False
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton3.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(20, 38)
        Me.ToolStripButton3.Text = "全"
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.AutoSize = False
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton4.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(20, 38)
        Me.ToolStripButton4.Text = "あ"
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.AutoSize = False
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton5.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(20, 38)
        Me.ToolStripButton5.Text = "か"
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.AutoSize = False
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    End Sub

End Class
