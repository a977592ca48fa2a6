<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecipe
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

    'Windows フォーム デザイナによって必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナによって必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRecipe))
        Me.gridRecipe = New System.Windows.Forms.DataGridView()
        Me.RecipeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Order = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemID1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemName1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemID2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemName2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemID3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemName3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemID4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemName4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemID5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemName5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnClear5 = New System.Windows.Forms.Button()
        Me.btnClear4 = New System.Windows.Forms.Button()
        Me.btnClear3 = New System.Windows.Forms.Button()
        Me.btnClear2 = New System.Windows.Forms.Button()
        Me.numAmount1 = New System.Windows.Forms.NumericUpDown()
        Me.cmbItem1 = New System.Windows.Forms.ComboBox()
        Me.cmbItem2 = New System.Windows.Forms.ComboBox()
        Me.cmbItem3 = New System.Windows.Forms.ComboBox()
        Me.cmbItem4 = New System.Windows.Forms.ComboBox()
        Me.cmbItem5 = New System.Windows.Forms.ComboBox()
        Me.numAmount2 = New System.Windows.Forms.NumericUpDown()
        Me.numAmount3 = New System.Windows.Forms.NumericUpDown()
        Me.numAmount4 = New System.Windows.Forms.NumericUpDown()
        Me.numAmount5 = New System.Windows.Forms.NumericUpDown()
        Me.btnClear1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtRecipeName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnApply = New System.Windows.Forms.Button()
        CType(Me.gridRecipe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAmount1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAmount2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAmount3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAmount4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAmount5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gridRecipe
        '
        Me.gridRecipe.AllowUserToAddRows = False
        Me.gridRecipe.AllowUserToDeleteRows = False
        Me.gridRecipe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridRecipe.BackgroundColor = System.Drawing.Color.White
        Me.gridRecipe.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridRecipe.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RecipeName, Me.Id, Me.Order, Me.ItemID1, Me.ItemName1, Me.Amount1, Me.ItemID2, Me.ItemName2, Me.Amount2, Me.ItemID3, Me.ItemName3, Me.Amount3, Me.ItemID4, Me.ItemName4, Me.Amount4, Me.ItemID5, Me.ItemName5, Me.Amount5})
        Me.gridRecipe.Location = New System.Drawing.Point(12, 12)
        Me.gridRecipe.MultiSelect = False
        Me.gridRecipe.Name = "gridRecipe"
        Me.gridRecipe.ReadOnly = True
        Me.gridRecipe.RowTemplate.Height = 21
        Me.gridRecipe.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridRecipe.Size = New System.Drawing.Size(413, 155)
        Me.gridRecipe.TabIndex = 0
        '
        'RecipeName
        '
        Me.RecipeName.DataPropertyName = "RecipeName"
        Me.RecipeName.Frozen = True
        Me.RecipeName.HeaderText = "レシピ名"
        Me.RecipeName.Name = "RecipeName"
        Me.RecipeName.ReadOnly = True
        Me.RecipeName.Width = 160
        '
        'Id
        '
        Me.Id.DataPropertyName = "Id"
        Me.Id.HeaderText = "ID"
        Me.Id.Name = "Id"
        Me.Id.ReadOnly = True
        Me.Id.Visible = False
        '
        'Order
        '
        Me.Order.DataPropertyName = "Order"
        Me.Order.HeaderText = "表示順"
        Me.Order.Name = "Order"
        Me.Order.ReadOnly = True
        Me.Order.Visible = False
        '
        'ItemID1
        '
        Me.ItemID1.DataPropertyName = "ItemID1"
        Me.ItemID1.HeaderText = "素材ID"
        Me.ItemID1.Name = "ItemID1"
        Me.ItemID1.ReadOnly = True
        Me.ItemID1.Visible = False
        '
        'ItemName1
        '
        Me.ItemName1.DataPropertyName = "ItemName1"
        Me.ItemName1.HeaderText = "素材1"
        Me.ItemName1.Name = "ItemName1"
        Me.ItemName1.ReadOnly = True
        '
        'Amount1
        '
        Me.Amount1.DataPropertyName = "Amount1"
        Me.Amount1.HeaderText = "個数1"
        Me.Amount1.Name = "Amount1"
        Me.Amount1.ReadOnly = True
        Me.Amount1.Width = 70
        '
        'ItemID2
        '
        Me.ItemID2.DataPropertyName = "ItemID2"
        Me.ItemID2.HeaderText = "素材ID2"
        Me.ItemID2.Name = "ItemID2"
        Me.ItemID2.ReadOnly = True
        Me.ItemID2.Visible = False
        '
        'ItemName2
        '
        Me.ItemName2.DataPropertyName = "ItemName2"
        Me.ItemName2.HeaderText = "素材2"
        Me.ItemName2.Name = "ItemName2"
        Me.ItemName2.ReadOnly = True
        '
        'Amount2
        '
        Me.Amount2.DataPropertyName = "Amount2"
        Me.Amount2.HeaderText = "個数2"
        Me.Amount2.Name = "Amount2"
        Me.Amount2.ReadOnly = True
        Me.Amount2.Width = 70
        '
        'ItemID3
        '
        Me.ItemID3.DataPropertyName = "ItemID3"
        Me.ItemID3.HeaderText = "素材ID3"
        Me.ItemID3.Name = "ItemID3"
        Me.ItemID3.ReadOnly = True
        Me.ItemID3.Visible = False
        '
        'ItemName3
        '
        Me.ItemName3.DataPropertyName = "ItemName3"
        Me.ItemName3.HeaderText = "素材3"
        Me.ItemName3.Name = "ItemName3"
        Me.ItemName3.ReadOnly = True
        '
        'Amount3
        '
        Me.Amount3.DataPropertyName = "Amount3"
        Me.Amount3.HeaderText = "個数3"
        Me.Amount3.Name = "Amount3"
        Me.Amount3.ReadOnly = True
        Me.Amount3.Width = 70
        '
        'ItemID4
        '
        Me.ItemID4.DataPropertyName = "ItemID4"
        Me.ItemID4.HeaderText = "素材ID4"
        Me.ItemID4.Name = "ItemID4"
        Me.ItemID4.ReadOnly = True
        Me.ItemID4.Visible = False
        '
        'ItemName4
        '
        Me.ItemName4.DataPropertyName = "ItemName4"
        Me.ItemName4.HeaderText = "素材4"
        Me.ItemName4.Name = "ItemName4"
        Me.ItemName4.ReadOnly = True
        '
        'Amount4
        '
        Me.Amount4.DataPropertyName = "Amount4"
        Me.Amount4.HeaderText = "個数4"
        Me.Amount4.Name = "Amount4"
        Me.Amount4.ReadOnly = True
        Me.Amount4.Width = 70
        '
        'ItemID5
        '
        Me.ItemID5.DataPropertyName = "ItemID5"
        Me.ItemID5.HeaderText = "素材ID5"
        Me.ItemID5.Name = "ItemID5"
        Me.ItemID5.ReadOnly = True
        Me.ItemID5.Visible = False
        '
        'ItemName5
        '
        Me.ItemName5.DataPropertyName = "ItemName5"
        Me.ItemName5.HeaderText = "素材5"
        Me.ItemName5.Name = "ItemName5"
        Me.ItemName5.ReadOnly = True
        '
        'Amount5
        '
        Me.Amount5.DataPropertyName = "Amount5"
        Me.Amount5.HeaderText = "個数5"
        Me.Amount5.Name = "Amount5"
        Me.Amount5.ReadOnly = True
        Me.Amount5.Width = 70
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.Location = New System.Drawing.Point(12, 173)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(38, 34)
        Me.btnAdd.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.btnAdd, "追加")
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Enabled = False
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.Location = New System.Drawing.Point(56, 173)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(38, 34)
        Me.btnEdit.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.btnEdit, "更新")
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnUp
        '
        Me.btnUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUp.Enabled = False
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.Location = New System.Drawing.Point(100, 173)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(38, 34)
        Me.btnUp.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btnUp, "上に移動")
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnDown
        '
        Me.btnDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDown.Enabled = False
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.Location = New System.Drawing.Point(144, 173)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(38, 34)
        Me.btnDown.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btnDown, "下に移動")
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Location = New System.Drawing.Point(188, 173)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(38, 34)
        Me.btnDelete.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btnDelete, "削除")
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnClear5
        '
        Me.btnClear5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClear5.Image = CType(resources.GetObject("btnClear5.Image"), System.Drawing.Image)
        Me.btnClear5.Location = New System.Drawing.Point(345, 142)
        Me.btnClear5.Margin = New System.Windows.Forms.Padding(0)
        Me.btnClear5.Name = "btnClear5"
        Me.btnClear5.Size = New System.Drawing.Size(29, 31)
        Me.btnClear5.TabIndex = 21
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
        Me.btnClear4.TabIndex = 18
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
        Me.btnClear3.TabIndex = 15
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
        Me.btnClear2.TabIndex = 12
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
        Me.numAmount1.TabIndex = 8
        Me.numAmount1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.numAmount1, "個数")
        '
        'cmbItem1
        '
        Me.cmbItem1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmbItem1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbItem1.FormattingEnabled = True
        Me.cmbItem1.Location = New System.Drawing.Point(25, 3)
        Me.cmbItem1.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbItem1.Name = "cmbItem1"
        Me.cmbItem1.Size = New System.Drawing.Size(229, 28)
        Me.cmbItem1.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cmbItem1, "素材の選択")
        '
        'cmbItem2
        '
        Me.cmbItem2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmbItem2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbItem2.FormattingEnabled = True
        Me.cmbItem2.Location = New System.Drawing.Point(25, 38)
        Me.cmbItem2.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbItem2.Name = "cmbItem2"
        Me.cmbItem2.Size = New System.Drawing.Size(229, 28)
        Me.cmbItem2.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.cmbItem2, "素材の選択")
        '
        'cmbItem3
        '
        Me.cmbItem3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmbItem3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbItem3.FormattingEnabled = True
        Me.cmbItem3.Location = New System.Drawing.Point(25, 73)
        Me.cmbItem3.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbItem3.Name = "cmbItem3"
        Me.cmbItem3.Size = New System.Drawing.Size(229, 28)
        Me.cmbItem3.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.cmbItem3, "素材の選択")
        '
        'cmbItem4
        '
        Me.cmbItem4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmbItem4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbItem4.FormattingEnabled = True
        Me.cmbItem4.Location = New System.Drawing.Point(25, 108)
        Me.cmbItem4.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbItem4.Name = "cmbItem4"
        Me.cmbItem4.Size = New System.Drawing.Size(229, 28)
        Me.cmbItem4.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.cmbItem4, "素材の選択")
        '
        'cmbItem5
        '
        Me.cmbItem5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmbItem5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbItem5.FormattingEnabled = True
        Me.cmbItem5.Location = New System.Drawing.Point(25, 143)
        Me.cmbItem5.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbItem5.Name = "cmbItem5"
        Me.cmbItem5.Size = New System.Drawing.Size(229, 28)
        Me.cmbItem5.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.cmbItem5, "素材の選択")
        '
        'numAmount2
        '
        Me.numAmount2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.numAmount2.Location = New System.Drawing.Point(274, 39)
        Me.numAmount2.Margin = New System.Windows.Forms.Padding(0)
        Me.numAmount2.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numAmount2.Name = "numAmount2"
        Me.numAmount2.Size = New System.Drawing.Size(52, 27)
        Me.numAmount2.TabIndex = 11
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
        Me.numAmount3.TabIndex = 14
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
        Me.numAmount4.TabIndex = 17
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
        Me.numAmount5.TabIndex = 20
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
        Me.btnClear1.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btnClear1, "クリア")
        Me.btnClear1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.txtRecipeName)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(13, 213)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(412, 256)
        Me.Panel1.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(395, 212)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "素材"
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
        Me.TableLayoutPanel1.Controls.Add(Me.cmbItem1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbItem2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbItem3, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbItem4, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbItem5, 1, 4)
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
        Me.TableLayoutPanel1.TabIndex = 1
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
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 35)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtRecipeName
        '
        Me.txtRecipeName.Location = New System.Drawing.Point(83, 7)
        Me.txtRecipeName.Name = "txtRecipeName"
        Me.txtRecipeName.Size = New System.Drawing.Size(220, 27)
        Me.txtRecipeName.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "レシピ名："
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(144, 475)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(89, 29)
        Me.btnOK.TabIndex = 22
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(239, 475)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(89, 29)
        Me.btnCancel.TabIndex = 23
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApply.Location = New System.Drawing.Point(336, 475)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(89, 29)
        Me.btnApply.TabIndex = 24
        Me.btnApply.Text = "適用"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'frmRecipe
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(437, 511)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.gridRecipe)
        Me.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmRecipe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "レシピ情報編集"
        CType(Me.gridRecipe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAmount1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAmount2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAmount3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAmount4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAmount5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gridRecipe As System.Windows.Forms.DataGridView
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtRecipeName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnClear5 As System.Windows.Forms.Button
    Friend WithEvents btnClear4 As System.Windows.Forms.Button
    Friend WithEvents btnClear3 As System.Windows.Forms.Button
    Friend WithEvents btnClear2 As System.Windows.Forms.Button
    Friend WithEvents numAmount1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbItem1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbItem2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbItem3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbItem4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbItem5 As System.Windows.Forms.ComboBox
    Friend WithEvents numAmount2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAmount3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAmount4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAmount5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnClear1 As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents RecipeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Order As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemID1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemName1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemID2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemName2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemID3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemName3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemID4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemName4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemID5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemName5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
