<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Me.toolMain = New System.Windows.Forms.ToolStrip()
    Me.btnRecipe = New System.Windows.Forms.ToolStripButton()
    Me.btnPrice = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
    Me.btnHelp = New System.Windows.Forms.ToolStripSplitButton()
    Me.menuHelp = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
    Me.menuVer = New System.Windows.Forms.ToolStripMenuItem()
    Me.grupItem = New System.Windows.Forms.GroupBox()
    Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
    Me.btnClear5 = New System.Windows.Forms.Button()
    Me.btnClear4 = New System.Windows.Forms.Button()
    Me.btnClear3 = New System.Windows.Forms.Button()
    Me.btnClear2 = New System.Windows.Forms.Button()
    Me.numAmount1 = New System.Windows.Forms.NumericUpDown()
    Me.cmbRecipe1 = New System.Windows.Forms.ComboBox()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.cmbRecipe2 = New System.Windows.Forms.ComboBox()
    Me.cmbRecipe3 = New System.Windows.Forms.ComboBox()
    Me.cmbRecipe4 = New System.Windows.Forms.ComboBox()
    Me.cmbRecipe5 = New System.Windows.Forms.ComboBox()
    Me.numAmount2 = New System.Windows.Forms.NumericUpDown()
    Me.numAmount3 = New System.Windows.Forms.NumericUpDown()
    Me.numAmount4 = New System.Windows.Forms.NumericUpDown()
    Me.numAmount5 = New System.Windows.Forms.NumericUpDown()
    Me.btnClear1 = New System.Windows.Forms.Button()
    Me.btnCalc = New System.Windows.Forms.Button()
    Me.gridResult = New System.Windows.Forms.DataGridView()
    Me.ItemID = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.ItemName = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Shop = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Per = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.txtTotal = New System.Windows.Forms.TextBox()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.toolMain.SuspendLayout()
    Me.grupItem.SuspendLayout()
    Me.TableLayoutPanel1.SuspendLayout()
    CType(Me.numAmount1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numAmount2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numAmount3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numAmount4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numAmount5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.gridResult, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'toolMain
    '
    Me.toolMain.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.toolMain.ImageScalingSize = New System.Drawing.Size(24, 24)
    Me.toolMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnRecipe, Me.btnPrice, Me.ToolStripSeparator1, Me.btnHelp})
    Me.toolMain.Location = New System.Drawing.Point(0, 0)
    Me.toolMain.Name = "toolMain"
    Me.toolMain.Size = New System.Drawing.Size(579, 31)
    Me.toolMain.TabIndex = 0
    '
    'btnRecipe
    '
    Me.btnRecipe.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.btnRecipe.Image = CType(resources.GetObject("btnRecipe.Image"), System.Drawing.Image)
    Me.btnRecipe.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.btnRecipe.Name = "btnRecipe"
    Me.btnRecipe.Size = New System.Drawing.Size(28, 28)
    Me.btnRecipe.Text = "レシピデータ編集"
    '
    'btnPrice
    '
    Me.btnPrice.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.btnPrice.Image = CType(resources.GetObject("btnPrice.Image"), System.Drawing.Image)
    Me.btnPrice.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.btnPrice.Name = "btnPrice"
    Me.btnPrice.Size = New System.Drawing.Size(28, 28)
    Me.btnPrice.Text = "素材データ編集"
    '
    'ToolStripSeparator1
    '
    Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
    Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
    '
    'btnHelp
    '
    Me.btnHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.btnHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuHelp, Me.ToolStripSeparator2, Me.menuVer})
    Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
    Me.btnHelp.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.btnHelp.Name = "btnHelp"
    Me.btnHelp.Size = New System.Drawing.Size(40, 28)
    Me.btnHelp.Text = "ToolStripSplitButton1"
    Me.btnHelp.ToolTipText = "ヘルプ"
    '
    'menuHelp
    '
    Me.menuHelp.Image = CType(resources.GetObject("menuHelp.Image"), System.Drawing.Image)
    Me.menuHelp.Name = "menuHelp"
    Me.menuHelp.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
    Me.menuHelp.Size = New System.Drawing.Size(248, 30)
    Me.menuHelp.Text = "ヘルプ(&H)"
    '
    'ToolStripSeparator2
    '
    Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
    Me.ToolStripSeparator2.Size = New System.Drawing.Size(245, 6)
    '
    'menuVer
    '
    Me.menuVer.Name = "menuVer"
    Me.menuVer.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
    Me.menuVer.Size = New System.Drawing.Size(248, 30)
    Me.menuVer.Text = "バージョン情報(&V)"
    '
    'grupItem
    '
    Me.grupItem.Controls.Add(Me.TableLayoutPanel1)
    Me.grupItem.Location = New System.Drawing.Point(12, 34)
    Me.grupItem.Name = "grupItem"
    Me.grupItem.Size = New System.Drawing.Size(395, 209)
    Me.grupItem.TabIndex = 1
    Me.grupItem.TabStop = False
    Me.grupItem.Text = "作るもの"
    '
    'TableLayoutPanel1
    '
    Me.TableLayoutPanel1.ColumnCount = 4
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 240.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
    Me.TableLayoutPanel1.Controls.Add(Me.btnClear5, 3, 4)
    Me.TableLayoutPanel1.Controls.Add(Me.btnClear4, 3, 3)
    Me.TableLayoutPanel1.Controls.Add(Me.btnClear3, 3, 2)
    Me.TableLayoutPanel1.Controls.Add(Me.btnClear2, 3, 1)
    Me.TableLayoutPanel1.Controls.Add(Me.numAmount1, 2, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.cmbRecipe1, 1, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
    Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
    Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
    Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
    Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.cmbRecipe2, 1, 1)
    Me.TableLayoutPanel1.Controls.Add(Me.cmbRecipe3, 1, 2)
    Me.TableLayoutPanel1.Controls.Add(Me.cmbRecipe4, 1, 3)
    Me.TableLayoutPanel1.Controls.Add(Me.cmbRecipe5, 1, 4)
    Me.TableLayoutPanel1.Controls.Add(Me.numAmount2, 2, 1)
    Me.TableLayoutPanel1.Controls.Add(Me.numAmount3, 2, 2)
    Me.TableLayoutPanel1.Controls.Add(Me.numAmount4, 2, 3)
    Me.TableLayoutPanel1.Controls.Add(Me.numAmount5, 2, 4)
    Me.TableLayoutPanel1.Controls.Add(Me.btnClear1, 3, 0)
    Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 26)
    Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
    Me.TableLayoutPanel1.RowCount = 5
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
    Me.TableLayoutPanel1.Size = New System.Drawing.Size(380, 175)
    Me.TableLayoutPanel1.TabIndex = 0
    '
    'btnClear5
    '
    Me.btnClear5.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.btnClear5.Image = CType(resources.GetObject("btnClear5.Image"), System.Drawing.Image)
    Me.btnClear5.Location = New System.Drawing.Point(345, 142)
    Me.btnClear5.Margin = New System.Windows.Forms.Padding(0)
    Me.btnClear5.Name = "btnClear5"
    Me.btnClear5.Size = New System.Drawing.Size(29, 31)
    Me.btnClear5.TabIndex = 16
    Me.ToolTip1.SetToolTip(Me.btnClear5, "クリア")
    Me.btnClear5.UseVisualStyleBackColor = True
    '
    'btnClear4
    '
    Me.btnClear4.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.btnClear4.Image = CType(resources.GetObject("btnClear4.Image"), System.Drawing.Image)
    Me.btnClear4.Location = New System.Drawing.Point(345, 107)
    Me.btnClear4.Margin = New System.Windows.Forms.Padding(0)
    Me.btnClear4.Name = "btnClear4"
    Me.btnClear4.Size = New System.Drawing.Size(29, 31)
    Me.btnClear4.TabIndex = 13
    Me.ToolTip1.SetToolTip(Me.btnClear4, "クリア")
    Me.btnClear4.UseVisualStyleBackColor = True
    '
    'btnClear3
    '
    Me.btnClear3.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.btnClear3.Image = CType(resources.GetObject("btnClear3.Image"), System.Drawing.Image)
    Me.btnClear3.Location = New System.Drawing.Point(345, 72)
    Me.btnClear3.Margin = New System.Windows.Forms.Padding(0)
    Me.btnClear3.Name = "btnClear3"
    Me.btnClear3.Size = New System.Drawing.Size(29, 31)
    Me.btnClear3.TabIndex = 10
    Me.ToolTip1.SetToolTip(Me.btnClear3, "クリア")
    Me.btnClear3.UseVisualStyleBackColor = True
    '
    'btnClear2
    '
    Me.btnClear2.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.btnClear2.Image = CType(resources.GetObject("btnClear2.Image"), System.Drawing.Image)
    Me.btnClear2.Location = New System.Drawing.Point(345, 37)
    Me.btnClear2.Margin = New System.Windows.Forms.Padding(0)
    Me.btnClear2.Name = "btnClear2"
    Me.btnClear2.Size = New System.Drawing.Size(29, 31)
    Me.btnClear2.TabIndex = 7
    Me.ToolTip1.SetToolTip(Me.btnClear2, "クリア")
    Me.btnClear2.UseVisualStyleBackColor = True
    '
    'numAmount1
    '
    Me.numAmount1.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.numAmount1.Location = New System.Drawing.Point(274, 4)
    Me.numAmount1.Margin = New System.Windows.Forms.Padding(0)
    Me.numAmount1.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
    Me.numAmount1.Name = "numAmount1"
    Me.numAmount1.Size = New System.Drawing.Size(52, 27)
    Me.numAmount1.TabIndex = 3
    Me.numAmount1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.numAmount1, "個数")
    '
    'cmbRecipe1
    '
    Me.cmbRecipe1.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.cmbRecipe1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbRecipe1.FormattingEnabled = True
    Me.cmbRecipe1.Location = New System.Drawing.Point(25, 7)
    Me.cmbRecipe1.Margin = New System.Windows.Forms.Padding(0)
    Me.cmbRecipe1.Name = "cmbRecipe1"
    Me.cmbRecipe1.Size = New System.Drawing.Size(229, 28)
    Me.cmbRecipe1.TabIndex = 2
    Me.ToolTip1.SetToolTip(Me.cmbRecipe1, "レシピの選択")
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label5.Location = New System.Drawing.Point(0, 140)
    Me.Label5.Margin = New System.Windows.Forms.Padding(0)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(20, 35)
    Me.Label5.TabIndex = 4
    Me.Label5.Text = "5"
    Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label4.Location = New System.Drawing.Point(0, 105)
    Me.Label4.Margin = New System.Windows.Forms.Padding(0)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(20, 35)
    Me.Label4.TabIndex = 3
    Me.Label4.Text = "4"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label3.Location = New System.Drawing.Point(0, 70)
    Me.Label3.Margin = New System.Windows.Forms.Padding(0)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(20, 35)
    Me.Label3.TabIndex = 2
    Me.Label3.Text = "3"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label2.Location = New System.Drawing.Point(0, 35)
    Me.Label2.Margin = New System.Windows.Forms.Padding(0)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(20, 35)
    Me.Label2.TabIndex = 1
    Me.Label2.Text = "2"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label1.Location = New System.Drawing.Point(0, 0)
    Me.Label1.Margin = New System.Windows.Forms.Padding(0)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(20, 35)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "1"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'cmbRecipe2
    '
    Me.cmbRecipe2.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.cmbRecipe2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbRecipe2.FormattingEnabled = True
    Me.cmbRecipe2.Location = New System.Drawing.Point(25, 42)
    Me.cmbRecipe2.Margin = New System.Windows.Forms.Padding(0)
    Me.cmbRecipe2.Name = "cmbRecipe2"
    Me.cmbRecipe2.Size = New System.Drawing.Size(229, 28)
    Me.cmbRecipe2.TabIndex = 5
    Me.ToolTip1.SetToolTip(Me.cmbRecipe2, "レシピの選択")
    '
    'cmbRecipe3
    '
    Me.cmbRecipe3.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.cmbRecipe3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbRecipe3.FormattingEnabled = True
    Me.cmbRecipe3.Location = New System.Drawing.Point(25, 77)
    Me.cmbRecipe3.Margin = New System.Windows.Forms.Padding(0)
    Me.cmbRecipe3.Name = "cmbRecipe3"
    Me.cmbRecipe3.Size = New System.Drawing.Size(229, 28)
    Me.cmbRecipe3.TabIndex = 8
    Me.ToolTip1.SetToolTip(Me.cmbRecipe3, "レシピの選択")
    '
    'cmbRecipe4
    '
    Me.cmbRecipe4.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.cmbRecipe4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbRecipe4.FormattingEnabled = True
    Me.cmbRecipe4.Location = New System.Drawing.Point(25, 112)
    Me.cmbRecipe4.Margin = New System.Windows.Forms.Padding(0)
    Me.cmbRecipe4.Name = "cmbRecipe4"
    Me.cmbRecipe4.Size = New System.Drawing.Size(229, 28)
    Me.cmbRecipe4.TabIndex = 11
    Me.ToolTip1.SetToolTip(Me.cmbRecipe4, "レシピの選択")
    '
    'cmbRecipe5
    '
    Me.cmbRecipe5.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.cmbRecipe5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbRecipe5.FormattingEnabled = True
    Me.cmbRecipe5.Location = New System.Drawing.Point(25, 147)
    Me.cmbRecipe5.Margin = New System.Windows.Forms.Padding(0)
    Me.cmbRecipe5.Name = "cmbRecipe5"
    Me.cmbRecipe5.Size = New System.Drawing.Size(229, 28)
    Me.cmbRecipe5.TabIndex = 14
    Me.ToolTip1.SetToolTip(Me.cmbRecipe5, "レシピの選択")
    '
    'numAmount2
    '
    Me.numAmount2.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.numAmount2.Location = New System.Drawing.Point(274, 39)
    Me.numAmount2.Margin = New System.Windows.Forms.Padding(0)
    Me.numAmount2.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
    Me.numAmount2.Name = "numAmount2"
    Me.numAmount2.Size = New System.Drawing.Size(52, 27)
    Me.numAmount2.TabIndex = 6
    Me.numAmount2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.numAmount2, "個数")
    '
    'numAmount3
    '
    Me.numAmount3.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.numAmount3.Location = New System.Drawing.Point(274, 74)
    Me.numAmount3.Margin = New System.Windows.Forms.Padding(0)
    Me.numAmount3.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
    Me.numAmount3.Name = "numAmount3"
    Me.numAmount3.Size = New System.Drawing.Size(52, 27)
    Me.numAmount3.TabIndex = 9
    Me.numAmount3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.numAmount3, "個数")
    '
    'numAmount4
    '
    Me.numAmount4.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.numAmount4.Location = New System.Drawing.Point(274, 109)
    Me.numAmount4.Margin = New System.Windows.Forms.Padding(0)
    Me.numAmount4.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
    Me.numAmount4.Name = "numAmount4"
    Me.numAmount4.Size = New System.Drawing.Size(52, 27)
    Me.numAmount4.TabIndex = 12
    Me.numAmount4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.numAmount4, "個数")
    '
    'numAmount5
    '
    Me.numAmount5.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.numAmount5.Location = New System.Drawing.Point(274, 144)
    Me.numAmount5.Margin = New System.Windows.Forms.Padding(0)
    Me.numAmount5.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
    Me.numAmount5.Name = "numAmount5"
    Me.numAmount5.Size = New System.Drawing.Size(52, 27)
    Me.numAmount5.TabIndex = 15
    Me.numAmount5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ToolTip1.SetToolTip(Me.numAmount5, "個数")
    '
    'btnClear1
    '
    Me.btnClear1.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.btnClear1.Image = CType(resources.GetObject("btnClear1.Image"), System.Drawing.Image)
    Me.btnClear1.Location = New System.Drawing.Point(345, 2)
    Me.btnClear1.Margin = New System.Windows.Forms.Padding(0)
    Me.btnClear1.Name = "btnClear1"
    Me.btnClear1.Size = New System.Drawing.Size(29, 31)
    Me.btnClear1.TabIndex = 4
    Me.ToolTip1.SetToolTip(Me.btnClear1, "クリア")
    Me.btnClear1.UseVisualStyleBackColor = True
    '
    'btnCalc
    '
    Me.btnCalc.Image = CType(resources.GetObject("btnCalc.Image"), System.Drawing.Image)
    Me.btnCalc.Location = New System.Drawing.Point(460, 207)
    Me.btnCalc.Name = "btnCalc"
    Me.btnCalc.Size = New System.Drawing.Size(83, 32)
    Me.btnCalc.TabIndex = 17
    Me.btnCalc.Text = "計算"
    Me.btnCalc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.ToolTip1.SetToolTip(Me.btnCalc, "計算")
    Me.btnCalc.UseVisualStyleBackColor = True
    '
    'gridResult
    '
    Me.gridResult.AllowUserToAddRows = False
    Me.gridResult.AllowUserToDeleteRows = False
    Me.gridResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.gridResult.BackgroundColor = System.Drawing.Color.White
    Me.gridResult.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.gridResult.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemID, Me.ItemName, Me.Shop, Me.Per, Me.Amount, Me.Price})
    Me.gridResult.Location = New System.Drawing.Point(12, 249)
    Me.gridResult.MultiSelect = False
    Me.gridResult.Name = "gridResult"
    Me.gridResult.ReadOnly = True
    Me.gridResult.RowTemplate.Height = 21
    Me.gridResult.Size = New System.Drawing.Size(555, 183)
    Me.gridResult.TabIndex = 18
    Me.ToolTip1.SetToolTip(Me.gridResult, "必要素材の一覧")
    '
    'ItemID
    '
    Me.ItemID.DataPropertyName = "ItemID"
    Me.ItemID.HeaderText = "素材ID"
    Me.ItemID.Name = "ItemID"
    Me.ItemID.ReadOnly = True
    Me.ItemID.Visible = False
    '
    'ItemName
    '
    Me.ItemName.DataPropertyName = "ItemName"
    Me.ItemName.HeaderText = "素材名"
    Me.ItemName.Name = "ItemName"
    Me.ItemName.ReadOnly = True
    Me.ItemName.Width = 180
    '
    'Shop
    '
    Me.Shop.DataPropertyName = "Shop"
    Me.Shop.HeaderText = "購入元"
    Me.Shop.Name = "Shop"
    Me.Shop.ReadOnly = True
    Me.Shop.Width = 80
    '
    'Per
    '
    Me.Per.DataPropertyName = "Per"
    DataGridViewCellStyle1.Format = "N0"
    DataGridViewCellStyle1.NullValue = Nothing
    Me.Per.DefaultCellStyle = DataGridViewCellStyle1
    Me.Per.HeaderText = "単価"
    Me.Per.Name = "Per"
    Me.Per.ReadOnly = True
    Me.Per.Width = 80
    '
    'Amount
    '
    Me.Amount.DataPropertyName = "Amount"
    DataGridViewCellStyle2.Format = "N0"
    DataGridViewCellStyle2.NullValue = Nothing
    Me.Amount.DefaultCellStyle = DataGridViewCellStyle2
    Me.Amount.HeaderText = "個数"
    Me.Amount.Name = "Amount"
    Me.Amount.ReadOnly = True
    Me.Amount.Width = 60
    '
    'Price
    '
    Me.Price.DataPropertyName = "Price"
    DataGridViewCellStyle3.Format = "N0"
    DataGridViewCellStyle3.NullValue = Nothing
    Me.Price.DefaultCellStyle = DataGridViewCellStyle3
    Me.Price.HeaderText = "総額"
    Me.Price.Name = "Price"
    Me.Price.ReadOnly = True
    '
    'Label6
    '
    Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label6.AutoSize = True
    Me.Label6.Location = New System.Drawing.Point(345, 441)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(35, 20)
    Me.Label6.TabIndex = 4
    Me.Label6.Text = "総計"
    '
    'txtTotal
    '
    Me.txtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtTotal.Location = New System.Drawing.Point(386, 438)
    Me.txtTotal.Name = "txtTotal"
    Me.txtTotal.Size = New System.Drawing.Size(157, 27)
    Me.txtTotal.TabIndex = 19
    Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.txtTotal, "必要素材の価格総合計")
    '
    'Label7
    '
    Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label7.AutoSize = True
    Me.Label7.Location = New System.Drawing.Point(549, 441)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(18, 20)
    Me.Label7.TabIndex = 6
    Me.Label7.Text = "G"
    '
    'frmMain
    '
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
    Me.ClientSize = New System.Drawing.Size(579, 474)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.txtTotal)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.gridResult)
    Me.Controls.Add(Me.btnCalc)
    Me.Controls.Add(Me.grupItem)
    Me.Controls.Add(Me.toolMain)
    Me.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.Name = "frmMain"
    Me.Text = "DQ10お買いもの帖"
    Me.toolMain.ResumeLayout(False)
    Me.toolMain.PerformLayout()
    Me.grupItem.ResumeLayout(False)
    Me.TableLayoutPanel1.ResumeLayout(False)
    Me.TableLayoutPanel1.PerformLayout()
    CType(Me.numAmount1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numAmount2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numAmount3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numAmount4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numAmount5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.gridResult, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents toolMain As System.Windows.Forms.ToolStrip
  Friend WithEvents grupItem As System.Windows.Forms.GroupBox
  Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents cmbRecipe1 As System.Windows.Forms.ComboBox
  Friend WithEvents cmbRecipe2 As System.Windows.Forms.ComboBox
  Friend WithEvents cmbRecipe3 As System.Windows.Forms.ComboBox
  Friend WithEvents cmbRecipe4 As System.Windows.Forms.ComboBox
  Friend WithEvents cmbRecipe5 As System.Windows.Forms.ComboBox
  Friend WithEvents numAmount1 As System.Windows.Forms.NumericUpDown
  Friend WithEvents numAmount2 As System.Windows.Forms.NumericUpDown
  Friend WithEvents numAmount3 As System.Windows.Forms.NumericUpDown
  Friend WithEvents numAmount4 As System.Windows.Forms.NumericUpDown
  Friend WithEvents numAmount5 As System.Windows.Forms.NumericUpDown
  Friend WithEvents btnClear1 As System.Windows.Forms.Button
  Friend WithEvents btnClear5 As System.Windows.Forms.Button
  Friend WithEvents btnClear4 As System.Windows.Forms.Button
  Friend WithEvents btnClear3 As System.Windows.Forms.Button
  Friend WithEvents btnClear2 As System.Windows.Forms.Button
  Friend WithEvents btnCalc As System.Windows.Forms.Button
  Friend WithEvents gridResult As System.Windows.Forms.DataGridView
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents txtTotal As System.Windows.Forms.TextBox
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
  Friend WithEvents btnRecipe As System.Windows.Forms.ToolStripButton
  Friend WithEvents btnPrice As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents btnHelp As System.Windows.Forms.ToolStripSplitButton
  Friend WithEvents menuHelp As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents menuVer As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ItemID As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents ItemName As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Shop As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Per As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Price As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
