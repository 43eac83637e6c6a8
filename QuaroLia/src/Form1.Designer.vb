<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.開くOToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.上書き保存SToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.住所録BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New QuaroLia.DataSet1()
        Me.DataColumn1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn13DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn14DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn15DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn16DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn17DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn18DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn19DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn20DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn21DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn22DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn23DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn24DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn25DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn26DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn27DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn28DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn29DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn30DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn31DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn32DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn33DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn34DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn36DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn35DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn37DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn38DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn39DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn40DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Convert1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.五十音DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.印刷DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.名前DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.郵便番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.住所1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.住所2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.連名1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.連名2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.連名3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.敬称DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.敬称1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.敬称2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.敬称3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.連1印刷DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.連2印刷DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.連3印刷DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.差出人DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.差出人印刷DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.種類 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.住所録BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Convert1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CheckBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label13)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox13)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label12)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox12)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label11)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label10)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label9)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox11)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox10)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox9)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(784, 442)
        Me.SplitContainer1.SplitterDistance = 218
        Me.SplitContainer1.TabIndex = 1
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(106, 416)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 19)
        Me.TextBox2.TabIndex = 30
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(133, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(73, 23)
        Me.Button2.TabIndex = 29
        Me.Button2.Text = "変換・保存"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(13, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(73, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "開く"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(13, 35)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(193, 30)
        Me.TextBox1.TabIndex = 28
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(13, 416)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(76, 16)
        Me.CheckBox2.TabIndex = 27
        Me.CheckBox2.Text = "データ確認"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(11, 393)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 12)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "連名3敬称"
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"DataColumn1", "DataColumn2", "DataColumn3", "DataColumn4", "DataColumn5", "DataColumn6", "DataColumn7", "DataColumn8", "DataColumn9", "DataColumn10", "DataColumn11", "DataColumn12", "DataColumn13", "DataColumn14", "DataColumn15", "DataColumn16", "DataColumn17", "DataColumn18", "DataColumn19", "DataColumn20", "DataColumn21", "DataColumn22", "DataColumn23", "DataColumn24", "DataColumn25", "DataColumn26", "DataColumn27", "DataColumn28", "DataColumn29", "DataColumn30", "DataColumn31", "DataColumn32", "DataColumn33", "DataColumn34", "DataColumn35", "DataColumn36", "DataColumn37", "DataColumn38", "DataColumn39", "DataColumn40"})
        Me.ComboBox13.Location = New System.Drawing.Point(85, 390)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox13.TabIndex = 25
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(11, 367)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 12)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "連名2敬称"
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"DataColumn1", "DataColumn2", "DataColumn3", "DataColumn4", "DataColumn5", "DataColumn6", "DataColumn7", "DataColumn8", "DataColumn9", "DataColumn10", "DataColumn11", "DataColumn12", "DataColumn13", "DataColumn14", "DataColumn15", "DataColumn16", "DataColumn17", "DataColumn18", "DataColumn19", "DataColumn20", "DataColumn21", "DataColumn22", "DataColumn23", "DataColumn24", "DataColumn25", "DataColumn26", "DataColumn27", "DataColumn28", "DataColumn29", "DataColumn30", "DataColumn31", "DataColumn32", "DataColumn33", "DataColumn34", "DataColumn35", "DataColumn36", "DataColumn37", "DataColumn38", "DataColumn39", "DataColumn40"})
        Me.ComboBox12.Location = New System.Drawing.Point(85, 364)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox12.TabIndex = 23
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(11, 341)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 12)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "連名1敬称"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(11, 315)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 12)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "連名3"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(11, 289)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 12)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "連名2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(11, 263)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 12)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "連名1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(11, 237)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 12)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "住所2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(11, 211)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 12)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "住所1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(11, 185)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "郵便番号"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(11, 159)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "敬称"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(11, 133)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 12)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "フリガナ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(11, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "名前"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(11, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 12)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "No. "
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"DataColumn1", "DataColumn2", "DataColumn3", "DataColumn4", "DataColumn5", "DataColumn6", "DataColumn7", "DataColumn8", "DataColumn9", "DataColumn10", "DataColumn11", "DataColumn12", "DataColumn13", "DataColumn14", "DataColumn15", "DataColumn16", "DataColumn17", "DataColumn18", "DataColumn19", "DataColumn20", "DataColumn21", "DataColumn22", "DataColumn23", "DataColumn24", "DataColumn25", "DataColumn26", "DataColumn27", "DataColumn28", "DataColumn29", "DataColumn30", "DataColumn31", "DataColumn32", "DataColumn33", "DataColumn34", "DataColumn35", "DataColumn36", "DataColumn37", "DataColumn38", "DataColumn39", "DataColumn40"})
        Me.ComboBox11.Location = New System.Drawing.Point(85, 338)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox11.TabIndex = 11
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"DataColumn1", "DataColumn2", "DataColumn3", "DataColumn4", "DataColumn5", "DataColumn6", "DataColumn7", "DataColumn8", "DataColumn9", "DataColumn10", "DataColumn11", "DataColumn12", "DataColumn13", "DataColumn14", "DataColumn15", "DataColumn16", "DataColumn17", "DataColumn18", "DataColumn19", "DataColumn20", "DataColumn21", "DataColumn22", "DataColumn23", "DataColumn24", "DataColumn25", "DataColumn26", "DataColumn27", "DataColumn28", "DataColumn29", "DataColumn30", "DataColumn31", "DataColumn32", "DataColumn33", "DataColumn34", "DataColumn35", "DataColumn36", "DataColumn37", "DataColumn38", "DataColumn39", "DataColumn40"})
        Me.ComboBox10.Location = New System.Drawing.Point(85, 312)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox10.TabIndex = 10
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"DataColumn1", "DataColumn2", "DataColumn3", "DataColumn4", "DataColumn5", "DataColumn6", "DataColumn7", "DataColumn8", "DataColumn9", "DataColumn10", "DataColumn11", "DataColumn12", "DataColumn13", "DataColumn14", "DataColumn15", "DataColumn16", "DataColumn17", "DataColumn18", "DataColumn19", "DataColumn20", "DataColumn21", "DataColumn22", "DataColumn23", "DataColumn24", "DataColumn25", "DataColumn26", "DataColumn27", "DataColumn28", "DataColumn29", "DataColumn30", "DataColumn31", "DataColumn32", "DataColumn33", "DataColumn34", "DataColumn35", "DataColumn36", "DataColumn37", "DataColumn38", "DataColumn39", "DataColumn40"})
        Me.ComboBox9.Location = New System.Drawing.Point(85, 286)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox9.TabIndex = 9
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"DataColumn1", "DataColumn2", "DataColumn3", "DataColumn4", "DataColumn5", "DataColumn6", "DataColumn7", "DataColumn8", "DataColumn9", "DataColumn10", "DataColumn11", "DataColumn12", "DataColumn13", "DataColumn14", "DataColumn15", "DataColumn16", "DataColumn17", "DataColumn18", "DataColumn19", "DataColumn20", "DataColumn21", "DataColumn22", "DataColumn23", "DataColumn24", "DataColumn25", "DataColumn26", "DataColumn27", "DataColumn28", "DataColumn29", "DataColumn30", "DataColumn31", "DataColumn32", "DataColumn33", "DataColumn34", "DataColumn35", "DataColumn36", "DataColumn37", "DataColumn38", "DataColumn39", "DataColumn40"})
        Me.ComboBox8.Location = New System.Drawing.Point(85, 260)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox8.TabIndex = 8
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"DataColumn1", "DataColumn2", "DataColumn3", "DataColumn4", "DataColumn5", "DataColumn6", "DataColumn7", "DataColumn8", "DataColumn9", "DataColumn10", "DataColumn11", "DataColumn12", "DataColumn13", "DataColumn14", "DataColumn15", "DataColumn16", "DataColumn17", "DataColumn18", "DataColumn19", "DataColumn20", "DataColumn21", "DataColumn22", "DataColumn23", "DataColumn24", "DataColumn25", "DataColumn26", "DataColumn27", "DataColumn28", "DataColumn29", "DataColumn30", "DataColumn31", "DataColumn32", "DataColumn33", "DataColumn34", "DataColumn35", "DataColumn36", "DataColumn37", "DataColumn38", "DataColumn39", "DataColumn40"})
        Me.ComboBox7.Location = New System.Drawing.Point(85, 234)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox7.TabIndex = 7
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"DataColumn1", "DataColumn2", "DataColumn3", "DataColumn4", "DataColumn5", "DataColumn6", "DataColumn7", "DataColumn8", "DataColumn9", "DataColumn10", "DataColumn11", "DataColumn12", "DataColumn13", "DataColumn14", "DataColumn15", "DataColumn16", "DataColumn17", "DataColumn18", "DataColumn19", "DataColumn20", "DataColumn21", "DataColumn22", "DataColumn23", "DataColumn24", "DataColumn25", "DataColumn26", "DataColumn27", "DataColumn28", "DataColumn29", "DataColumn30", "DataColumn31", "DataColumn32", "DataColumn33", "DataColumn34", "DataColumn35", "DataColumn36", "DataColumn37", "DataColumn38", "DataColumn39", "DataColumn40"})
        Me.ComboBox6.Location = New System.Drawing.Point(85, 208)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox6.TabIndex = 6
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"DataColumn1", "DataColumn2", "DataColumn3", "DataColumn4", "DataColumn5", "DataColumn6", "DataColumn7", "DataColumn8", "DataColumn9", "DataColumn10", "DataColumn11", "DataColumn12", "DataColumn13", "DataColumn14", "DataColumn15", "DataColumn16", "DataColumn17", "DataColumn18", "DataColumn19", "DataColumn20", "DataColumn21", "DataColumn22", "DataColumn23", "DataColumn24", "DataColumn25", "DataColumn26", "DataColumn27", "DataColumn28", "DataColumn29", "DataColumn30", "DataColumn31", "DataColumn32", "DataColumn33", "DataColumn34", "DataColumn35", "DataColumn36", "DataColumn37", "DataColumn38", "DataColumn39", "DataColumn40"})
        Me.ComboBox5.Location = New System.Drawing.Point(85, 182)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox5.TabIndex = 5
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"DataColumn1", "DataColumn2", "DataColumn3", "DataColumn4", "DataColumn5", "DataColumn6", "DataColumn7", "DataColumn8", "DataColumn9", "DataColumn10", "DataColumn11", "DataColumn12", "DataColumn13", "DataColumn14", "DataColumn15", "DataColumn16", "DataColumn17", "DataColumn18", "DataColumn19", "DataColumn20", "DataColumn21", "DataColumn22", "DataColumn23", "DataColumn24", "DataColumn25", "DataColumn26", "DataColumn27", "DataColumn28", "DataColumn29", "DataColumn30", "DataColumn31", "DataColumn32", "DataColumn33", "DataColumn34", "DataColumn35", "DataColumn36", "DataColumn37", "DataColumn38", "DataColumn39", "DataColumn40"})
        Me.ComboBox4.Location = New System.Drawing.Point(85, 156)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox4.TabIndex = 4
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"DataColumn1", "DataColumn2", "DataColumn3", "DataColumn4", "DataColumn5", "DataColumn6", "DataColumn7", "DataColumn8", "DataColumn9", "DataColumn10", "DataColumn11", "DataColumn12", "DataColumn13", "DataColumn14", "DataColumn15", "DataColumn16", "DataColumn17", "DataColumn18", "DataColumn19", "DataColumn20", "DataColumn21", "DataColumn22", "DataColumn23", "DataColumn24", "DataColumn25", "DataColumn26", "DataColumn27", "DataColumn28", "DataColumn29", "DataColumn30", "DataColumn31", "DataColumn32", "DataColumn33", "DataColumn34", "DataColumn35", "DataColumn36", "DataColumn37", "DataColumn38", "DataColumn39", "DataColumn40"})
        Me.ComboBox3.Location = New System.Drawing.Point(85, 130)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox3.TabIndex = 3
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"DataColumn1", "DataColumn2", "DataColumn3", "DataColumn4", "DataColumn5", "DataColumn6", "DataColumn7", "DataColumn8", "DataColumn9", "DataColumn10", "DataColumn11", "DataColumn12", "DataColumn13", "DataColumn14", "DataColumn15", "DataColumn16", "DataColumn17", "DataColumn18", "DataColumn19", "DataColumn20", "DataColumn21", "DataColumn22", "DataColumn23", "DataColumn24", "DataColumn25", "DataColumn26", "DataColumn27", "DataColumn28", "DataColumn29", "DataColumn30", "DataColumn31", "DataColumn32", "DataColumn33", "DataColumn34", "DataColumn35", "DataColumn36", "DataColumn37", "DataColumn38", "DataColumn39", "DataColumn40"})
        Me.ComboBox2.Location = New System.Drawing.Point(85, 104)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox2.TabIndex = 2
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"DataColumn1", "DataColumn2", "DataColumn3", "DataColumn4", "DataColumn5", "DataColumn6", "DataColumn7", "DataColumn8", "DataColumn9", "DataColumn10", "DataColumn11", "DataColumn12", "DataColumn13", "DataColumn14", "DataColumn15", "DataColumn16", "DataColumn17", "DataColumn18", "DataColumn19", "DataColumn20", "DataColumn21", "DataColumn22", "DataColumn23", "DataColumn24", "DataColumn25", "DataColumn26", "DataColumn27", "DataColumn28", "DataColumn29", "DataColumn30", "DataColumn31", "DataColumn32", "DataColumn33", "DataColumn34", "DataColumn35", "DataColumn36", "DataColumn37", "DataColumn38", "DataColumn39", "DataColumn40"})
        Me.ComboBox1.Location = New System.Drawing.Point(85, 78)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox1.TabIndex = 1
        '
        'DataGridView2
        '
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.五十音DataGridViewTextBoxColumn, Me.印刷DataGridViewCheckBoxColumn, Me.名前DataGridViewTextBoxColumn, Me.郵便番号DataGridViewTextBoxColumn, Me.住所1DataGridViewTextBoxColumn, Me.住所2DataGridViewTextBoxColumn, Me.連名1DataGridViewTextBoxColumn, Me.連名2DataGridViewTextBoxColumn, Me.連名3DataGridViewTextBoxColumn, Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn, Me.敬称DataGridViewTextBoxColumn, Me.敬称1DataGridViewTextBoxColumn, Me.敬称2DataGridViewTextBoxColumn, Me.敬称3DataGridViewTextBoxColumn, Me.連1印刷DataGridViewCheckBoxColumn, Me.連2印刷DataGridViewCheckBoxColumn, Me.連3印刷DataGridViewCheckBoxColumn, Me.差出人DataGridViewTextBoxColumn, Me.差出人印刷DataGridViewCheckBoxColumn, Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn, Me.種類, Me.部署, Me.役職})
        Me.DataGridView2.DataSource = Me.住所録BindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(17, 260)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.Size = New System.Drawing.Size(533, 150)
        Me.DataGridView2.TabIndex = 1
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataColumn1DataGridViewTextBoxColumn, Me.DataColumn2DataGridViewTextBoxColumn, Me.DataColumn3DataGridViewTextBoxColumn, Me.DataColumn4DataGridViewTextBoxColumn, Me.DataColumn5DataGridViewTextBoxColumn, Me.DataColumn6DataGridViewTextBoxColumn, Me.DataColumn7DataGridViewTextBoxColumn, Me.DataColumn8DataGridViewTextBoxColumn, Me.DataColumn9DataGridViewTextBoxColumn, Me.DataColumn10DataGridViewTextBoxColumn, Me.DataColumn11DataGridViewTextBoxColumn, Me.DataColumn12DataGridViewTextBoxColumn, Me.DataColumn13DataGridViewTextBoxColumn, Me.DataColumn14DataGridViewTextBoxColumn, Me.DataColumn15DataGridViewTextBoxColumn, Me.DataColumn16DataGridViewTextBoxColumn, Me.DataColumn17DataGridViewTextBoxColumn, Me.DataColumn18DataGridViewTextBoxColumn, Me.DataColumn19DataGridViewTextBoxColumn, Me.DataColumn20DataGridViewTextBoxColumn, Me.DataColumn21DataGridViewTextBoxColumn, Me.DataColumn22DataGridViewTextBoxColumn, Me.DataColumn23DataGridViewTextBoxColumn, Me.DataColumn24DataGridViewTextBoxColumn, Me.DataColumn25DataGridViewTextBoxColumn, Me.DataColumn26DataGridViewTextBoxColumn, Me.DataColumn27DataGridViewTextBoxColumn, Me.DataColumn28DataGridViewTextBoxColumn, Me.DataColumn29DataGridViewTextBoxColumn, Me.DataColumn30DataGridViewTextBoxColumn, Me.DataColumn31DataGridViewTextBoxColumn, Me.DataColumn32DataGridViewTextBoxColumn, Me.DataColumn33DataGridViewTextBoxColumn, Me.DataColumn34DataGridViewTextBoxColumn, Me.DataColumn36DataGridViewTextBoxColumn, Me.DataColumn35DataGridViewTextBoxColumn, Me.DataColumn37DataGridViewTextBoxColumn, Me.DataColumn38DataGridViewTextBoxColumn, Me.DataColumn39DataGridViewTextBoxColumn, Me.DataColumn40DataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.Convert1BindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(562, 442)
        Me.DataGridView1.TabIndex = 0
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "CSV(*.csv)|*.csv"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "XML"
        Me.SaveFileDialog1.Filter = "XML(*.xml)|*.xml"
        '
        '開くOToolStripButton
        '
        Me.開くOToolStripButton.Name = "開くOToolStripButton"
        Me.開くOToolStripButton.Size = New System.Drawing.Size(23, 23)
        '
        '上書き保存SToolStripButton
        '
        Me.上書き保存SToolStripButton.Name = "上書き保存SToolStripButton"
        Me.上書き保存SToolStripButton.Size = New System.Drawing.Size(23, 23)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 23)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 23)
        '
        '住所録BindingSource
        '
        Me.住所録BindingSource.DataMember = "住所録"
        Me.住所録BindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataColumn1DataGridViewTextBoxColumn
        '
        Me.DataColumn1DataGridViewTextBoxColumn.DataPropertyName = "DataColumn1"
        Me.DataColumn1DataGridViewTextBoxColumn.HeaderText = "DataColumn1"
        Me.DataColumn1DataGridViewTextBoxColumn.Name = "DataColumn1DataGridViewTextBoxColumn"
        Me.DataColumn1DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn1DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn2DataGridViewTextBoxColumn
        '
        Me.DataColumn2DataGridViewTextBoxColumn.DataPropertyName = "DataColumn2"
        Me.DataColumn2DataGridViewTextBoxColumn.HeaderText = "DataColumn2"
        Me.DataColumn2DataGridViewTextBoxColumn.Name = "DataColumn2DataGridViewTextBoxColumn"
        Me.DataColumn2DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn2DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn3DataGridViewTextBoxColumn
        '
        Me.DataColumn3DataGridViewTextBoxColumn.DataPropertyName = "DataColumn3"
        Me.DataColumn3DataGridViewTextBoxColumn.HeaderText = "DataColumn3"
        Me.DataColumn3DataGridViewTextBoxColumn.Name = "DataColumn3DataGridViewTextBoxColumn"
        Me.DataColumn3DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn3DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn4DataGridViewTextBoxColumn
        '
        Me.DataColumn4DataGridViewTextBoxColumn.DataPropertyName = "DataColumn4"
        Me.DataColumn4DataGridViewTextBoxColumn.HeaderText = "DataColumn4"
        Me.DataColumn4DataGridViewTextBoxColumn.Name = "DataColumn4DataGridViewTextBoxColumn"
        Me.DataColumn4DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn4DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn5DataGridViewTextBoxColumn
        '
        Me.DataColumn5DataGridViewTextBoxColumn.DataPropertyName = "DataColumn5"
        Me.DataColumn5DataGridViewTextBoxColumn.HeaderText = "DataColumn5"
        Me.DataColumn5DataGridViewTextBoxColumn.Name = "DataColumn5DataGridViewTextBoxColumn"
        Me.DataColumn5DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn5DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn6DataGridViewTextBoxColumn
        '
        Me.DataColumn6DataGridViewTextBoxColumn.DataPropertyName = "DataColumn6"
        Me.DataColumn6DataGridViewTextBoxColumn.HeaderText = "DataColumn6"
        Me.DataColumn6DataGridViewTextBoxColumn.Name = "DataColumn6DataGridViewTextBoxColumn"
        Me.DataColumn6DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn6DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn7DataGridViewTextBoxColumn
        '
        Me.DataColumn7DataGridViewTextBoxColumn.DataPropertyName = "DataColumn7"
        Me.DataColumn7DataGridViewTextBoxColumn.HeaderText = "DataColumn7"
        Me.DataColumn7DataGridViewTextBoxColumn.Name = "DataColumn7DataGridViewTextBoxColumn"
        Me.DataColumn7DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn7DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn8DataGridViewTextBoxColumn
        '
        Me.DataColumn8DataGridViewTextBoxColumn.DataPropertyName = "DataColumn8"
        Me.DataColumn8DataGridViewTextBoxColumn.HeaderText = "DataColumn8"
        Me.DataColumn8DataGridViewTextBoxColumn.Name = "DataColumn8DataGridViewTextBoxColumn"
        Me.DataColumn8DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn8DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn9DataGridViewTextBoxColumn
        '
        Me.DataColumn9DataGridViewTextBoxColumn.DataPropertyName = "DataColumn9"
        Me.DataColumn9DataGridViewTextBoxColumn.HeaderText = "DataColumn9"
        Me.DataColumn9DataGridViewTextBoxColumn.Name = "DataColumn9DataGridViewTextBoxColumn"
        Me.DataColumn9DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn9DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn10DataGridViewTextBoxColumn
        '
        Me.DataColumn10DataGridViewTextBoxColumn.DataPropertyName = "DataColumn10"
        Me.DataColumn10DataGridViewTextBoxColumn.HeaderText = "DataColumn10"
        Me.DataColumn10DataGridViewTextBoxColumn.Name = "DataColumn10DataGridViewTextBoxColumn"
        Me.DataColumn10DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn10DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn11DataGridViewTextBoxColumn
        '
        Me.DataColumn11DataGridViewTextBoxColumn.DataPropertyName = "DataColumn11"
        Me.DataColumn11DataGridViewTextBoxColumn.HeaderText = "DataColumn11"
        Me.DataColumn11DataGridViewTextBoxColumn.Name = "DataColumn11DataGridViewTextBoxColumn"
        Me.DataColumn11DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn11DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn12DataGridViewTextBoxColumn
        '
        Me.DataColumn12DataGridViewTextBoxColumn.DataPropertyName = "DataColumn12"
        Me.DataColumn12DataGridViewTextBoxColumn.HeaderText = "DataColumn12"
        Me.DataColumn12DataGridViewTextBoxColumn.Name = "DataColumn12DataGridViewTextBoxColumn"
        Me.DataColumn12DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn12DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn13DataGridViewTextBoxColumn
        '
        Me.DataColumn13DataGridViewTextBoxColumn.DataPropertyName = "DataColumn13"
        Me.DataColumn13DataGridViewTextBoxColumn.HeaderText = "DataColumn13"
        Me.DataColumn13DataGridViewTextBoxColumn.Name = "DataColumn13DataGridViewTextBoxColumn"
        Me.DataColumn13DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn13DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn14DataGridViewTextBoxColumn
        '
        Me.DataColumn14DataGridViewTextBoxColumn.DataPropertyName = "DataColumn14"
        Me.DataColumn14DataGridViewTextBoxColumn.HeaderText = "DataColumn14"
        Me.DataColumn14DataGridViewTextBoxColumn.Name = "DataColumn14DataGridViewTextBoxColumn"
        Me.DataColumn14DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn14DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn15DataGridViewTextBoxColumn
        '
        Me.DataColumn15DataGridViewTextBoxColumn.DataPropertyName = "DataColumn15"
        Me.DataColumn15DataGridViewTextBoxColumn.HeaderText = "DataColumn15"
        Me.DataColumn15DataGridViewTextBoxColumn.Name = "DataColumn15DataGridViewTextBoxColumn"
        Me.DataColumn15DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn15DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn16DataGridViewTextBoxColumn
        '
        Me.DataColumn16DataGridViewTextBoxColumn.DataPropertyName = "DataColumn16"
        Me.DataColumn16DataGridViewTextBoxColumn.HeaderText = "DataColumn16"
        Me.DataColumn16DataGridViewTextBoxColumn.Name = "DataColumn16DataGridViewTextBoxColumn"
        Me.DataColumn16DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn16DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn17DataGridViewTextBoxColumn
        '
        Me.DataColumn17DataGridViewTextBoxColumn.DataPropertyName = "DataColumn17"
        Me.DataColumn17DataGridViewTextBoxColumn.HeaderText = "DataColumn17"
        Me.DataColumn17DataGridViewTextBoxColumn.Name = "DataColumn17DataGridViewTextBoxColumn"
        Me.DataColumn17DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn17DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn18DataGridViewTextBoxColumn
        '
        Me.DataColumn18DataGridViewTextBoxColumn.DataPropertyName = "DataColumn18"
        Me.DataColumn18DataGridViewTextBoxColumn.HeaderText = "DataColumn18"
        Me.DataColumn18DataGridViewTextBoxColumn.Name = "DataColumn18DataGridViewTextBoxColumn"
        Me.DataColumn18DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn18DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn19DataGridViewTextBoxColumn
        '
        Me.DataColumn19DataGridViewTextBoxColumn.DataPropertyName = "DataColumn19"
        Me.DataColumn19DataGridViewTextBoxColumn.HeaderText = "DataColumn19"
        Me.DataColumn19DataGridViewTextBoxColumn.Name = "DataColumn19DataGridViewTextBoxColumn"
        Me.DataColumn19DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn19DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn20DataGridViewTextBoxColumn
        '
        Me.DataColumn20DataGridViewTextBoxColumn.DataPropertyName = "DataColumn20"
        Me.DataColumn20DataGridViewTextBoxColumn.HeaderText = "DataColumn20"
        Me.DataColumn20DataGridViewTextBoxColumn.Name = "DataColumn20DataGridViewTextBoxColumn"
        Me.DataColumn20DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn20DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn21DataGridViewTextBoxColumn
        '
        Me.DataColumn21DataGridViewTextBoxColumn.DataPropertyName = "DataColumn21"
        Me.DataColumn21DataGridViewTextBoxColumn.HeaderText = "DataColumn21"
        Me.DataColumn21DataGridViewTextBoxColumn.Name = "DataColumn21DataGridViewTextBoxColumn"
        Me.DataColumn21DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn21DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn22DataGridViewTextBoxColumn
        '
        Me.DataColumn22DataGridViewTextBoxColumn.DataPropertyName = "DataColumn22"
        Me.DataColumn22DataGridViewTextBoxColumn.HeaderText = "DataColumn22"
        Me.DataColumn22DataGridViewTextBoxColumn.Name = "DataColumn22DataGridViewTextBoxColumn"
        Me.DataColumn22DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn22DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn23DataGridViewTextBoxColumn
        '
        Me.DataColumn23DataGridViewTextBoxColumn.DataPropertyName = "DataColumn23"
        Me.DataColumn23DataGridViewTextBoxColumn.HeaderText = "DataColumn23"
        Me.DataColumn23DataGridViewTextBoxColumn.Name = "DataColumn23DataGridViewTextBoxColumn"
        Me.DataColumn23DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn23DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn24DataGridViewTextBoxColumn
        '
        Me.DataColumn24DataGridViewTextBoxColumn.DataPropertyName = "DataColumn24"
        Me.DataColumn24DataGridViewTextBoxColumn.HeaderText = "DataColumn24"
        Me.DataColumn24DataGridViewTextBoxColumn.Name = "DataColumn24DataGridViewTextBoxColumn"
        Me.DataColumn24DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn24DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn25DataGridViewTextBoxColumn
        '
        Me.DataColumn25DataGridViewTextBoxColumn.DataPropertyName = "DataColumn25"
        Me.DataColumn25DataGridViewTextBoxColumn.HeaderText = "DataColumn25"
        Me.DataColumn25DataGridViewTextBoxColumn.Name = "DataColumn25DataGridViewTextBoxColumn"
        Me.DataColumn25DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn25DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn26DataGridViewTextBoxColumn
        '
        Me.DataColumn26DataGridViewTextBoxColumn.DataPropertyName = "DataColumn26"
        Me.DataColumn26DataGridViewTextBoxColumn.HeaderText = "DataColumn26"
        Me.DataColumn26DataGridViewTextBoxColumn.Name = "DataColumn26DataGridViewTextBoxColumn"
        Me.DataColumn26DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn26DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn27DataGridViewTextBoxColumn
        '
        Me.DataColumn27DataGridViewTextBoxColumn.DataPropertyName = "DataColumn27"
        Me.DataColumn27DataGridViewTextBoxColumn.HeaderText = "DataColumn27"
        Me.DataColumn27DataGridViewTextBoxColumn.Name = "DataColumn27DataGridViewTextBoxColumn"
        Me.DataColumn27DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn27DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn28DataGridViewTextBoxColumn
        '
        Me.DataColumn28DataGridViewTextBoxColumn.DataPropertyName = "DataColumn28"
        Me.DataColumn28DataGridViewTextBoxColumn.HeaderText = "DataColumn28"
        Me.DataColumn28DataGridViewTextBoxColumn.Name = "DataColumn28DataGridViewTextBoxColumn"
        Me.DataColumn28DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn28DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn29DataGridViewTextBoxColumn
        '
        Me.DataColumn29DataGridViewTextBoxColumn.DataPropertyName = "DataColumn29"
        Me.DataColumn29DataGridViewTextBoxColumn.HeaderText = "DataColumn29"
        Me.DataColumn29DataGridViewTextBoxColumn.Name = "DataColumn29DataGridViewTextBoxColumn"
        Me.DataColumn29DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn29DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn30DataGridViewTextBoxColumn
        '
        Me.DataColumn30DataGridViewTextBoxColumn.DataPropertyName = "DataColumn30"
        Me.DataColumn30DataGridViewTextBoxColumn.HeaderText = "DataColumn30"
        Me.DataColumn30DataGridViewTextBoxColumn.Name = "DataColumn30DataGridViewTextBoxColumn"
        Me.DataColumn30DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn30DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn31DataGridViewTextBoxColumn
        '
        Me.DataColumn31DataGridViewTextBoxColumn.DataPropertyName = "DataColumn31"
        Me.DataColumn31DataGridViewTextBoxColumn.HeaderText = "DataColumn31"
        Me.DataColumn31DataGridViewTextBoxColumn.Name = "DataColumn31DataGridViewTextBoxColumn"
        Me.DataColumn31DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn31DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn32DataGridViewTextBoxColumn
        '
        Me.DataColumn32DataGridViewTextBoxColumn.DataPropertyName = "DataColumn32"
        Me.DataColumn32DataGridViewTextBoxColumn.HeaderText = "DataColumn32"
        Me.DataColumn32DataGridViewTextBoxColumn.Name = "DataColumn32DataGridViewTextBoxColumn"
        Me.DataColumn32DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn32DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn33DataGridViewTextBoxColumn
        '
        Me.DataColumn33DataGridViewTextBoxColumn.DataPropertyName = "DataColumn33"
        Me.DataColumn33DataGridViewTextBoxColumn.HeaderText = "DataColumn33"
        Me.DataColumn33DataGridViewTextBoxColumn.Name = "DataColumn33DataGridViewTextBoxColumn"
        Me.DataColumn33DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn33DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn34DataGridViewTextBoxColumn
        '
        Me.DataColumn34DataGridViewTextBoxColumn.DataPropertyName = "DataColumn34"
        Me.DataColumn34DataGridViewTextBoxColumn.HeaderText = "DataColumn34"
        Me.DataColumn34DataGridViewTextBoxColumn.Name = "DataColumn34DataGridViewTextBoxColumn"
        Me.DataColumn34DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn34DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn36DataGridViewTextBoxColumn
        '
        Me.DataColumn36DataGridViewTextBoxColumn.DataPropertyName = "DataColumn36"
        Me.DataColumn36DataGridViewTextBoxColumn.HeaderText = "DataColumn36"
        Me.DataColumn36DataGridViewTextBoxColumn.Name = "DataColumn36DataGridViewTextBoxColumn"
        Me.DataColumn36DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn36DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn35DataGridViewTextBoxColumn
        '
        Me.DataColumn35DataGridViewTextBoxColumn.DataPropertyName = "DataColumn35"
        Me.DataColumn35DataGridViewTextBoxColumn.HeaderText = "DataColumn35"
        Me.DataColumn35DataGridViewTextBoxColumn.Name = "DataColumn35DataGridViewTextBoxColumn"
        Me.DataColumn35DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn35DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn37DataGridViewTextBoxColumn
        '
        Me.DataColumn37DataGridViewTextBoxColumn.DataPropertyName = "DataColumn37"
        Me.DataColumn37DataGridViewTextBoxColumn.HeaderText = "DataColumn37"
        Me.DataColumn37DataGridViewTextBoxColumn.Name = "DataColumn37DataGridViewTextBoxColumn"
        Me.DataColumn37DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn37DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn38DataGridViewTextBoxColumn
        '
        Me.DataColumn38DataGridViewTextBoxColumn.DataPropertyName = "DataColumn38"
        Me.DataColumn38DataGridViewTextBoxColumn.HeaderText = "DataColumn38"
        Me.DataColumn38DataGridViewTextBoxColumn.Name = "DataColumn38DataGridViewTextBoxColumn"
        Me.DataColumn38DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn38DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn39DataGridViewTextBoxColumn
        '
        Me.DataColumn39DataGridViewTextBoxColumn.DataPropertyName = "DataColumn39"
        Me.DataColumn39DataGridViewTextBoxColumn.HeaderText = "DataColumn39"
        Me.DataColumn39DataGridViewTextBoxColumn.Name = "DataColumn39DataGridViewTextBoxColumn"
        Me.DataColumn39DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn39DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataColumn40DataGridViewTextBoxColumn
        '
        Me.DataColumn40DataGridViewTextBoxColumn.DataPropertyName = "DataColumn40"
        Me.DataColumn40DataGridViewTextBoxColumn.HeaderText = "DataColumn40"
        Me.DataColumn40DataGridViewTextBoxColumn.Name = "DataColumn40DataGridViewTextBoxColumn"
        Me.DataColumn40DataGridViewTextBoxColumn.ReadOnly = True
        Me.DataColumn40DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Convert1BindingSource
        '
        Me.Convert1BindingSource.DataMember = "Convert1"
        Me.Convert1BindingSource.DataSource = Me.DataSet1
        '
        '五十音DataGridViewTextBoxColumn
        '
        Me.五十音DataGridViewTextBoxColumn.DataPropertyName = "五十音"
        Me.五十音DataGridViewTextBoxColumn.HeaderText = "五十音"
        Me.五十音DataGridViewTextBoxColumn.Name = "五十音DataGridViewTextBoxColumn"
        '
        '印刷DataGridViewCheckBoxColumn
        '
        Me.印刷DataGridViewCheckBoxColumn.DataPropertyName = "印刷"
        Me.印刷DataGridViewCheckBoxColumn.HeaderText = "印刷"
        Me.印刷DataGridViewCheckBoxColumn.Name = "印刷DataGridViewCheckBoxColumn"
        '
        '名前DataGridViewTextBoxColumn
        '
        Me.名前DataGridViewTextBoxColumn.DataPropertyName = "名前"
        Me.名前DataGridViewTextBoxColumn.HeaderText = "名前"
        Me.名前DataGridViewTextBoxColumn.Name = "名前DataGridViewTextBoxColumn"
        '
        '郵便番号DataGridViewTextBoxColumn
        '
        Me.郵便番号DataGridViewTextBoxColumn.DataPropertyName = "郵便番号"
        Me.郵便番号DataGridViewTextBoxColumn.HeaderText = "郵便番号"
        Me.郵便番号DataGridViewTextBoxColumn.Name = "郵便番号DataGridViewTextBoxColumn"
        '
        '住所1DataGridViewTextBoxColumn
        '
        Me.住所1DataGridViewTextBoxColumn.DataPropertyName = "住所1"
        Me.住所1DataGridViewTextBoxColumn.HeaderText = "住所1"
        Me.住所1DataGridViewTextBoxColumn.Name = "住所1DataGridViewTextBoxColumn"
        '
        '住所2DataGridViewTextBoxColumn
        '
        Me.住所2DataGridViewTextBoxColumn.DataPropertyName = "住所2"
        Me.住所2DataGridViewTextBoxColumn.HeaderText = "住所2"
        Me.住所2DataGridViewTextBoxColumn.Name = "住所2DataGridViewTextBoxColumn"
        '
        '連名1DataGridViewTextBoxColumn
        '
        Me.連名1DataGridViewTextBoxColumn.DataPropertyName = "連名1"
        Me.連名1DataGridViewTextBoxColumn.HeaderText = "連名1"
        Me.連名1DataGridViewTextBoxColumn.Name = "連名1DataGridViewTextBoxColumn"
        '
        '連名2DataGridViewTextBoxColumn
        '
        Me.連名2DataGridViewTextBoxColumn.DataPropertyName = "連名2"
        Me.連名2DataGridViewTextBoxColumn.HeaderText = "連名2"
        Me.連名2DataGridViewTextBoxColumn.Name = "連名2DataGridViewTextBoxColumn"
        '
        '連名3DataGridViewTextBoxColumn
        '
        Me.連名3DataGridViewTextBoxColumn.DataPropertyName = "連名3"
        Me.連名3DataGridViewTextBoxColumn.HeaderText = "連名3"
        Me.連名3DataGridViewTextBoxColumn.Name = "連名3DataGridViewTextBoxColumn"
        '
        'ﾌﾘｶﾞﾅDataGridViewTextBoxColumn
        '
        Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn.DataPropertyName = "ﾌﾘｶﾞﾅ"
        Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn.HeaderText = "ﾌﾘｶﾞﾅ"
        Me.ﾌﾘｶﾞﾅDataGridViewTextBoxColumn.Name = "ﾌﾘｶﾞﾅDataGridViewTextBoxColumn"
        '
        '敬称DataGridViewTextBoxColumn
        '
        Me.敬称DataGridViewTextBoxColumn.DataPropertyName = "敬称"
        Me.敬称DataGridViewTextBoxColumn.HeaderText = "敬称"
        Me.敬称DataGridViewTextBoxColumn.Name = "敬称DataGridViewTextBoxColumn"
        '
        '敬称1DataGridViewTextBoxColumn
        '
        Me.敬称1DataGridViewTextBoxColumn.DataPropertyName = "敬称1"
        Me.敬称1DataGridViewTextBoxColumn.HeaderText = "敬称1"
        Me.敬称1DataGridViewTextBoxColumn.Name = "敬称1DataGridViewTextBoxColumn"
        '
        '敬称2DataGridViewTextBoxColumn
        '
        Me.敬称2DataGridViewTextBoxColumn.DataPropertyName = "敬称2"
        Me.敬称2DataGridViewTextBoxColumn.HeaderText = "敬称2"
        Me.敬称2DataGridViewTextBoxColumn.Name = "敬称2DataGridViewTextBoxColumn"
        '
        '敬称3DataGridViewTextBoxColumn
        '
        Me.敬称3DataGridViewTextBoxColumn.DataPropertyName = "敬称3"
        Me.敬称3DataGridViewTextBoxColumn.HeaderText = "敬称3"
        Me.敬称3DataGridViewTextBoxColumn.Name = "敬称3DataGridViewTextBoxColumn"
        '
        '連1印刷DataGridViewCheckBoxColumn
        '
        Me.連1印刷DataGridViewCheckBoxColumn.DataPropertyName = "連1印刷"
        Me.連1印刷DataGridViewCheckBoxColumn.HeaderText = "連1印刷"
        Me.連1印刷DataGridViewCheckBoxColumn.Name = "連1印刷DataGridViewCheckBoxColumn"
        '
        '連2印刷DataGridViewCheckBoxColumn
        '
        Me.連2印刷DataGridViewCheckBoxColumn.DataPropertyName = "連2印刷"
        Me.連2印刷DataGridViewCheckBoxColumn.HeaderText = "連2印刷"
        Me.連2印刷DataGridViewCheckBoxColumn.Name = "連2印刷DataGridViewCheckBoxColumn"
        '
        '連3印刷DataGridViewCheckBoxColumn
        '
        Me.連3印刷DataGridViewCheckBoxColumn.DataPropertyName = "連3印刷"
        Me.連3印刷DataGridViewCheckBoxColumn.HeaderText = "連3印刷"
        Me.連3印刷DataGridViewCheckBoxColumn.Name = "連3印刷DataGridViewCheckBoxColumn"
        '
        '差出人DataGridViewTextBoxColumn
        '
        Me.差出人DataGridViewTextBoxColumn.DataPropertyName = "差出人"
        Me.差出人DataGridViewTextBoxColumn.HeaderText = "差出人"
        Me.差出人DataGridViewTextBoxColumn.Name = "差出人DataGridViewTextBoxColumn"
        '
        '差出人印刷DataGridViewCheckBoxColumn
        '
        Me.差出人印刷DataGridViewCheckBoxColumn.DataPropertyName = "差出人印刷"
        Me.差出人印刷DataGridViewCheckBoxColumn.HeaderText = "差出人印刷"
        Me.差出人印刷DataGridViewCheckBoxColumn.Name = "差出人印刷DataGridViewCheckBoxColumn"
        '
        'ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn
        '
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn.DataPropertyName = "ｸﾞﾙｰﾌﾟ"
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn.HeaderText = "ｸﾞﾙｰﾌﾟ"
        Me.ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn.Name = "ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn"
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        '種類
        '
        Me.種類.DataPropertyName = "種類"
        Me.種類.HeaderText = "種類"
        Me.種類.Name = "種類"
        '
        '部署
        '
        Me.部署.DataPropertyName = "部署"
        Me.部署.HeaderText = "部署"
        Me.部署.Name = "部署"
        '
        '役職
        '
        Me.役職.DataPropertyName = "役職"
        Me.役職.HeaderText = "役職"
        Me.役職.Name = "役職"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 442)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "QuaroLia Ver. 2.00"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.住所録BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Convert1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents 開くOToolStripButton As ToolStripButton
    Friend WithEvents 上書き保存SToolStripButton As ToolStripButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ComboBox11 As ComboBox
    Friend WithEvents ComboBox10 As ComboBox
    Friend WithEvents ComboBox9 As ComboBox
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents ComboBox13 As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents ComboBox12 As ComboBox
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents 住所録BindingSource As BindingSource
    Friend WithEvents DataSet1 As QuaroLia.DataSet1
    Friend WithEvents Convert1BindingSource As BindingSource
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents DataColumn1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn5DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn6DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn7DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn8DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn9DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn10DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn11DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn12DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn13DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn14DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn15DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn16DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn17DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn18DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn19DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn20DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn21DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn22DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn23DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn24DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn25DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn26DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn27DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn28DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn29DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn30DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn31DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn32DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn33DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn34DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn36DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn35DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn37DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn38DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn39DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataColumn40DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents 五十音DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 印刷DataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents 名前DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 郵便番号DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 住所1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 住所2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 連名1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 連名2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 連名3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ﾌﾘｶﾞﾅDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 敬称DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 敬称1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 敬称2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 敬称3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 連1印刷DataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents 連2印刷DataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents 連3印刷DataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents 差出人DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 差出人印刷DataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents ｸﾞﾙｰﾌﾟDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 種類 As DataGridViewTextBoxColumn
    Friend WithEvents 部署 As DataGridViewTextBoxColumn
    Friend WithEvents 役職 As DataGridViewTextBoxColumn

End Class
