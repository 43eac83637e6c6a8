Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolStripButton6.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton6.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(20, 38)
        Me.ToolStripButton6.Text = "さ"
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.AutoSize = False
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton7.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(20, 38)
        Me.ToolStripButton7.Text = "た"
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.AutoSize = False
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton8.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton8.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(20, 38)
        Me.ToolStripButton8.Text = "な"
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.AutoSize = False
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton9.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton9.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(20, 38)
        Me.ToolStripButton9.Text = "は"
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.AutoSize = False
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton10.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton10.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(20, 38)
        Me.ToolStripButton10.Text = "ま"
        Me.ToolStripButton10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.AutoSize = False
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton11.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton11.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(20, 38)
        Me.ToolStripButton11.Text = "や"
        Me.ToolStripButton11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.AutoSize = False
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton12.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton12.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(20, 38)
        Me.ToolStripButton12.Text = "ら"
        Me.ToolStripButton12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.AutoSize = False
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton13.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton13.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(20, 38)
        Me.ToolStripButton13.Text = "わ"
        Me.ToolStripButton13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.AutoSize = False
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton14.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton14.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(20, 38)
        Me.ToolStripButton14.Text = "他"
        Me.ToolStripButton14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 41)
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.AutoSize = False
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton17.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton17.Image = CType(resources.GetObject("ToolStripButton17.Image"), System.Drawing.Image)
        Me.ToolStripButton17.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Size = New System.Drawing.Size(26, 38)
        Me.ToolStripButton17.Text = "G1"
        Me.ToolStripButton17.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton17.ToolTipText = "ｸﾞﾙｰﾌﾟ1"
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.AutoSize = False
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton18.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton18.Image = CType(resources.GetObject("ToolStripButton18.Image"), System.Drawing.Image)
        Me.ToolStripButton18.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Size = New System.Drawing.Size(26, 38)
        Me.ToolStripButton18.Text = "G2"
        Me.ToolStripButton18.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton18.ToolTipText = "ｸﾞﾙｰﾌﾟ2"
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.AutoSize = False
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton19.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton19.Image = CType(resources.GetObject("ToolStripButton19.Image"), System.Drawing.Image)
        Me.ToolStripButton19.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Size = New System.Drawing.Size(26, 38)
        Me.ToolStripButton19.Text = "G3"
        Me.ToolStripButton19.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton19.ToolTipText = "ｸﾞﾙｰﾌﾟ3"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.AutoSize = False
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton20.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton20.Image = CType(resources.GetObject("ToolStripButton20.Image"), System.Drawing.Image)
        Me.ToolStripButton20.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Size = New System.Drawing.Size(26, 38)
        Me.ToolStripButton20.Text = "G4"
        Me.ToolStripButton20.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton20.ToolTipText = "ｸﾞﾙｰﾌﾟ4"
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.AutoSize = False
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton21.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton21.Image = CType(resources.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Size = New System.Drawing.Size(26, 38)
        Me.ToolStripButton21.Text = "G5"
        Me.ToolStripButton21.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton21.ToolTipText = "ｸﾞﾙｰﾌﾟ5"
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.AutoSize = False
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton22.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton22.Image = CType(resources.GetObject("ToolStripButton22.Image"), System.Drawing.Image)
        Me.ToolStripButton22.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Size = New System.Drawing.Size(26, 38)
        Me.ToolStripButton22.Text = "G6"
        Me.ToolStripButton22.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton22.ToolTipText = "ｸﾞﾙｰﾌﾟ6"
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.AutoSize = False
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton23.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton23.Image = CType(resources.GetObject("ToolStripButton23.Image"), System.Drawing.Image)
        Me.ToolStripButton23.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Size = New System.Drawing.Size(26, 38)
        Me.ToolStripButton23.Text = "G7"
        Me.ToolStripButton23.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton23.ToolTipText = "ｸﾞﾙｰﾌﾟ7"
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.AutoSize = False
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton24.ForeColor = System.Drawing.Color.DarkGray
        Me.ToolStripButton24.Image = CType(resources.GetObject("ToolStripButton24.Image"), System.Drawing.Image)
        Me.ToolStripButton24.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Size = New System.Drawing.Size(26, 38)
        Me.ToolStripButton24.Text = "G8"
        Me.ToolStripButton24.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton24.ToolTipText = "ｸﾞﾙｰﾌﾟ8"
        '
        'ToolStripSplitButton5
        '
        Me.ToolStripSplitButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.G1表示ToolStripMenuItem, Me.G2表示ToolStripMenuItem, Me.G3表示ToolStripMenuItem, Me.G4表示ToolStripMenuItem, Me.G5表示ToolStripMenuItem, Me.G6表示ToolStripMenuItem, Me.G7表示ToolStripMenuItem, Me.G8表示ToolStripMenuItem, Me.全カード表示ToolStripMenuItem})
        Me.ToolStripSplitButton5.Image = CType(resources.GetObject("ToolStripSplitButton5.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton5.Name = "ToolStripSplitButton5"
        Me.ToolStripSplitButton5.Size = New System.Drawing.Size(32, 38)
        Me.ToolStripSplitButton5.Text = "ToolStripSplitButton5"
        Me.ToolStripSplitButton5.Visible = False
        '
        'G1表示ToolStripMenuItem
        '
        Me.G1表示ToolStripMenuItem.Name = "G1表示ToolStripMenuItem"
        Me.G1表示ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.G1表示ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.G1表示ToolStripMenuItem.Text = "G1表示"
        '
        'G2表示ToolStripMenuItem
        '
        Me.G2表示ToolStripMenuItem.Name = "G2表示ToolStripMenuItem"
        Me.G2表示ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.G2表示ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.G2表示ToolStripMenuItem.Text = "G2表示"
        '
        'G3表示ToolStripMenuItem
        '
        Me.G3表示ToolStripMenuItem.Name = "G3表示ToolStripMenuItem"
        Me.G3表示ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.G3表示ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.G3表示ToolStripMenuItem.Text = "G3表示"
        '
        'G4表示ToolStripMenuItem
        '
        Me.G4表示ToolStripMenuItem.Name = "G4表示ToolStripMenuItem"
        Me.G4表示ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.G4表示ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.G4表示ToolStripMenuItem.Text = "G4表示"
        '
        'G5表示ToolStripMenuItem
        '
        Me.G5表示ToolStripMenuItem.Name = "G5表示ToolStripMenuItem"
        Me.G5表示ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D5), System.Windows.Forms.Keys)
        Me.G5表示ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.G5表示ToolStripMenuItem.Text = "G5表示"
        '
        'G6表示ToolStripMenuItem
        '
        Me.G6表示ToolStripMenuItem.Name = "G6表示ToolStripMenuItem"
        Me.G6表示ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.G6表示ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.G6表示ToolStripMenuItem.Text = "G6表示"
        '
        'G7表示ToolStripMenuItem
        '
        Me.G7表示ToolStripMenuItem.Name = "G7表示ToolStripMenuItem"
        Me.G7表示ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.G7表示ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.G7表示ToolStripMenuItem.Text = "G7表示"
        '
        'G8表示ToolStripMenuItem
        '
        Me.G8表示ToolStripMenuItem.Name = "G8表示ToolStripMenuItem"
        Me.G8表示ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D8), System.Windows.Forms.Keys)
        Me.G8表示ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.G8表示ToolStripMenuItem.Text = "G8表示"
        '
        '全カード表示ToolStripMenuItem
        '
        Me.全カード表示ToolStripMenuItem.Name = "全カード表示ToolStripMenuItem"
        Me.全カード表示ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.全カード表示ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.全カード表示ToolStripMenuItem.Text = "全カード表示"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton1, Me.ToolStripSeparator5, Me.ToolStripSplitButton3, Me.ToolStripSeparator1, Me.ToolStripButton26, Me.ToolStripButton27, Me.ToolStripButton1, Me.ToolStripButton30, Me.ToolStripSeparator2, Me.ToolStripSplitButton2, Me.ToolStripSplitButton4})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 41)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(326, 41)
        Me.ToolStrip1.TabIndex = 0
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規ToolStripMenuItem1, Me.開くToolStripMenuItem1, Me.上書き保存ToolStripMenuItem1, Me.名前を付けて保存ToolStripMenuItem1, Me.ToolStripSeparator7, Me.連結ToolStripMenuItem, Me.変換ToolStripMenuItem, Me.ToolStripSeparator8, Me.Ixrelorの終了ToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = My.Resources.Resources.document_16xLG
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(56, 38)
        Me.ToolStripSplitButton1.Text = "ファイル"
        Me.ToolStripSplitButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripSplitButton1.ToolTipText = "ファイル操作関連"
        '
        '新規ToolStripMenuItem1
        '
        Me.新規ToolStripMenuItem1.Image = My.Resources.Resources.document_16xLG
        Me.新規ToolStripMenuItem1.Name = "新規ToolStripMenuItem1"
        Me.新規ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新規ToolStripMenuItem1.Size = New System.Drawing.Size(186, 22)
        Me.新規ToolStripMenuItem1.Text = "新規作成"
        '
        '開くToolStripMenuItem1
        '
        Me.開くToolStripMenuItem1.Image = My.Resources.Resources.folder_Open_16xLG
        Me.開くToolStripMenuItem1.Name = "開くToolStripMenuItem1"
        Me.開くToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.開くToolStripMenuItem1.Size = New System.Drawing.Size(186, 22)
        Me.開くToolStripMenuItem1.Text = "開く"
        '
        '上書き保存ToolStripMenuItem1
        '
        Me.上書き保存ToolStripMenuItem1.Image = My.Resources.Resources.save_16xLG
        Me.上書き保存ToolStripMenuItem1.Name = "上書き保存ToolStripMenuItem1"
        Me.上書き保存ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.上書き保存ToolStripMenuItem1.Size = New System.Drawing.Size(186, 22)
        Me.上書き保存ToolStripMenuItem1.Text = "上書き保存"
        '
        '名前を付けて保存ToolStripMenuItem1
        '
        Me.名前を付けて保存ToolStripMenuItem1.Image = My.Resources.Resources.pencil_005_16xLG
        Me.名前を付けて保存ToolStripMenuItem1.Name = "名前を付けて保存ToolStripMenuItem1"
        Me.名前を付けて保存ToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.名前を付けて保存ToolStripMenuItem1.Size = New System.Drawing.Size(186, 22)
        Me.名前を付けて保存ToolStripMenuItem1.Text = "名前を付けて保存"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(183, 6)
        '
        '連結ToolStripMenuItem
        '
        Me.連結ToolStripMenuItem.Image = My.Resources.Resources.AddControl_371
        Me.連結ToolStripMenuItem.Name = "連結ToolStripMenuItem"
        Me.連結ToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.連結ToolStripMenuItem.Text = "Ixrelorファイルの連結"
        '
        '変換ToolStripMenuItem
        '
        Me.変換ToolStripMenuItem.Image = My.Resources.Resources.wizard_16xLG
        Me.変換ToolStripMenuItem.Name = "変換ToolStripMenuItem"
        Me.変換ToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.変換ToolStripMenuItem.Text = "CSVファイルの変換"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(183, 6)
        '
        'Ixrelorの終了ToolStripMenuItem
        '
        Me.Ixrelorの終了ToolStripMenuItem.Name = "Ixrelorの終了ToolStripMenuItem"
        Me.Ixrelorの終了ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.Ixrelorの終了ToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.Ixrelorの終了ToolStripMenuItem.Text = "Ixrelor終了"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 41)
        '
        'ToolStripSplitButton3
        '
        Me.ToolStripSplitButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.宛先設定ToolStripMenuItem, Me.差出人設定ToolStripMenuItem1, Me.グループ設定ToolStripMenuItem, Me.印刷ToolStripMenuItem, Me.その他設定ToolStripMenuItem1})
        Me.ToolStripSplitButton3.Image = My.Resources.Resources.gear_16xLG
        Me.ToolStripSplitButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton3.Name = "ToolStripSplitButton3"
        Me.ToolStripSplitButton3.Size = New System.Drawing.Size(47, 38)
        Me.ToolStripSplitButton3.Text = "設定"
        Me.ToolStripSplitButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripSplitButton3.ToolTipText = "各種設定をします"
        '
        '宛先設定ToolStripMenuItem
        '
        Me.宛先設定ToolStripMenuItem.Name = "宛先設定ToolStripMenuItem"
        Me.宛先設定ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.宛先設定ToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.宛先設定ToolStripMenuItem.Text = "宛先設定"
        '
        '差出人設定ToolStripMenuItem1
        '
        Me.差出人設定ToolStripMenuItem1.Name = "差出人設定ToolStripMenuItem1"
        Me.差出人設定ToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.差出人設定ToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.差出人設定ToolStripMenuItem1.Text = "差出人設定"
        '
        'グループ設定ToolStripMenuItem
        '
        Me.グループ設定ToolStripMenuItem.Name = "グループ設定ToolStripMenuItem"
        Me.グループ設定ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.グループ設定ToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.グループ設定ToolStripMenuItem.Text = "グループ設定"
        '
        '印刷ToolStripMenuItem
        '
        Me.印刷ToolStripMenuItem.Name = "印刷ToolStripMenuItem"
        Me.印刷ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.印刷ToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.印刷ToolStripMenuItem.Text = "印刷ﾚｲｱｳﾄ"
        '
        'その他設定ToolStripMenuItem1
        '
        Me.その他設定ToolStripMenuItem1.Name = "その他設定ToolStripMenuItem1"
        Me.その他設定ToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.その他設定ToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.その他設定ToolStripMenuItem1.Text = "その他設定"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 41)
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.Image = My.Resources.Resources.checkbox_16xLG
        Me.ToolStripButton26.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.Size = New System.Drawing.Size(35, 38)
        Me.ToolStripButton26.Text = "一括"
        Me.ToolStripButton26.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton26.ToolTipText = "全カードの印刷チェックマークを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "すべてオンまたはオフにします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alt+Spa" & _
            "ce"
        '
        'ToolStripButton27
        '
        Me.ToolStripButton27.Image = My.Resources.Resources.arrow_Sync_16xLG
        Me.ToolStripButton27.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.Size = New System.Drawing.Size(35, 38)
        Me.ToolStripButton27.Text = "反転"
        Me.ToolStripButton27.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton27.ToolTipText = "全カードの印刷チェックマークを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "反転します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ctrl+Space"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton1.Image = My.Resources.Resources.Monitor_Screen_16xLG
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 38)
        Me.ToolStripButton1.Text = "画面"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton1.ToolTipText = "画面構成切替"
        '
        'ToolStripButton30
        '
        Me.ToolStripButton30.Image = My.Resources.Resources.view_16xLG
        Me.ToolStripButton30.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton30.Name = "ToolStripButton30"
        Me.ToolStripButton30.Size = New System.Drawing.Size(35, 38)
        Me.ToolStripButton30.Text = "宛名"
        Me.ToolStripButton30.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton30.ToolTipText = "宛名ウィンドウ表示"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 41)
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ヘルプToolStripMenuItem, Me.バージョン情報ToolStripMenuItem})
        Me.ToolStripSplitButton2.Image = My.Resources.Resources.Symbols_Help_and_inclusive_16xLG
        Me.ToolStripSplitButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        Me.ToolStripSplitButton2.Size = New System.Drawing.Size(52, 38)
        Me.ToolStripSplitButton2.Text = "ヘルプ"
        Me.ToolStripSplitButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.Image = My.Resources.Resources.Symbols_Help_and_inclusive_16xLG
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ"
        '
        'バージョン情報ToolStripMenuItem
        '
        Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
        Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.バージョン情報ToolStripMenuItem.Text = "バージョン情報"
        '
        'ToolStripSplitButton4
        '
        Me.ToolStripSplitButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.一括ToolStripMenuItem, Me.反転ToolStripMenuItem, Me.住所入力ToolStripMenuItem, Me.印刷ToolStripMenuItem1})
        Me.ToolStripSplitButton4.Image = CType(resources.GetObject("ToolStripSplitButton4.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton4.Name = "ToolStripSplitButton4"
        Me.ToolStripSplitButton4.Size = New System.Drawing.Size(32, 38)
        Me.ToolStripSplitButton4.Text = "ToolStripSplitButton4"
        Me.ToolStripSplitButton4.Visible = False
        '
        '一括ToolStripMenuItem
        '
        Me.一括ToolStripMenuItem.Name = "一括ToolStripMenuItem"
        Me.一括ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Space), System.Windows.Forms.Keys)
        Me.一括ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.一括ToolStripMenuItem.Text = "一括"
        '
        '反転ToolStripMenuItem
        '
        Me.反転ToolStripMenuItem.Name = "反転ToolStripMenuItem"
        Me.反転ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Space), System.Windows.Forms.Keys)
        Me.反転ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.反転ToolStripMenuItem.Text = "反転"
        '
        '住所入力ToolStripMenuItem
        '
        Me.住所入力ToolStripMenuItem.Name = "住所入力ToolStripMenuItem"
        Me.住所入力ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.住所入力ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.住所入力ToolStripMenuItem.Text = "住所入力"
        '
        '印刷ToolStripMenuItem1
        '
        Me.印刷ToolStripMenuItem1.Name = "印刷ToolStripMenuItem1"
        Me.印刷ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.印刷ToolStripMenuItem1.Size = New System.Drawing.Size(164, 22)
        Me.印刷ToolStripMenuItem1.Text = "印刷"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.CreatePrompt = True
        Me.SaveFileDialog1.DefaultExt = "XML"
        Me.SaveFileDialog1.Filter = "XMLファイル|*.XML|CSVファイル|*.CSV"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "XML"
        Me.OpenFileDialog1.Filter = "XMLファイル|*.XML|CSVファイル|*.CSV"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowPrintToFile = False
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.ShowNetwork = False
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 600000
        '
        'Process1
        '
        Me.Process1.StartInfo.Domain = ""
        Me.Process1.StartInfo.LoadUserProfile = False
        Me.Process1.StartInfo.Password = Nothing
        Me.Process1.StartInfo.StandardErrorEncoding = Nothing
        Me.Process1.StartInfo.StandardOutputEncoding = Nothing
        Me.Process1.StartInfo.UserName = ""
        Me.Process1.SynchronizingObject = Me
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = My.MySettings.Default.IxrelorClientSize
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "IxrelorLocation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DataBindings.Add(New System.Windows.Forms.Binding("ClientSize", My.MySettings.Default, "IxrelorClientSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = My.MySettings.Default.IxrelorLocation
        Me.Name = "Form1"
        Me.Text = "Ixrelor"
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.住所録BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.差出人BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator3.ResumeLayout(False)
        Me.BindingNavigator3.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
