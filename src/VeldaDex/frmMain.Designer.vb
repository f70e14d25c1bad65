Imports VeldaDex.com.ebay.developer
Namespace Global.VeldaDex
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabeBay = New System.Windows.Forms.TabPage
        Me.chkeBayMotors = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.btnExpand = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.txtAnd = New System.Windows.Forms.TextBox
        Me.txtExact = New System.Windows.Forms.TextBox
        Me.txtOr = New System.Windows.Forms.TextBox
        Me.txtNot = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.rdoMax500 = New System.Windows.Forms.RadioButton
        Me.rdoMax300 = New System.Windows.Forms.RadioButton
        Me.rdoMax200 = New System.Windows.Forms.RadioButton
        Me.rdoMax100 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rdoSortByBidCountDesc = New System.Windows.Forms.RadioButton
        Me.rdoSortByBidCountAsc = New System.Windows.Forms.RadioButton
        Me.rdoSortByCurrentBidDesc = New System.Windows.Forms.RadioButton
        Me.rdoSortByCurrentBidAsc = New System.Windows.Forms.RadioButton
        Me.rdoSortByStartDate = New System.Windows.Forms.RadioButton
        Me.rdoSortByEndDate = New System.Windows.Forms.RadioButton
        Me.btnSearch = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lvwResults = New System.Windows.Forms.ListView
        Me.Watch = New System.Windows.Forms.ColumnHeader
        Me.Title = New System.Windows.Forms.ColumnHeader
        Me.BuyItNowPrice = New System.Windows.Forms.ColumnHeader
        Me.CurrentBid = New System.Windows.Forms.ColumnHeader
        Me.TimeLeft = New System.Windows.Forms.ColumnHeader
        Me.BidCount = New System.Windows.Forms.ColumnHeader
        Me.Photo = New System.Windows.Forms.ColumnHeader
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuWatch = New System.Windows.Forms.ToolStripMenuItem
        Me.mnueBay = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVeldadex = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMyeBay = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLists = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuList0 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuList1 = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.StatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.lblSubTitle = New System.Windows.Forms.Label
        Me.btnBid = New System.Windows.Forms.Button
        Me.btnDetail = New System.Windows.Forms.Button
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.lblItemNumber = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.btnClearList = New System.Windows.Forms.Button
        Me.btnRemove = New System.Windows.Forms.Button
        Me.lvwPrevious = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnViewPrev = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Splitter2 = New System.Windows.Forms.Splitter
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.CategoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VeldadexDataSet = New VeldaDex.VeldadexDataSet
        Me.CategoriesTableAdapter = New VeldaDex.VeldadexDataSetTableAdapters.CategoriesTableAdapter
        Me.MotorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MotorsTableAdapter = New VeldaDex.VeldadexDataSetTableAdapters.MotorsTableAdapter
        Me.SysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysTableAdapter = New VeldaDex.VeldadexDataSetTableAdapters.SysSetupTableAdapter
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.piceBayLogo = New System.Windows.Forms.PictureBox
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabeBay.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VeldadexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piceBayLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TabControl1)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(260, 580)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabeBay)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(3, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(254, 561)
        Me.TabControl1.TabIndex = 5
        '
        'TabeBay
        '
        Me.TabeBay.BackColor = System.Drawing.Color.Bisque
        Me.TabeBay.Controls.Add(Me.chkeBayMotors)
        Me.TabeBay.Controls.Add(Me.GroupBox7)
        Me.TabeBay.Controls.Add(Me.GroupBox6)
        Me.TabeBay.Controls.Add(Me.GroupBox5)
        Me.TabeBay.Controls.Add(Me.GroupBox3)
        Me.TabeBay.Controls.Add(Me.btnSearch)
        Me.TabeBay.Location = New System.Drawing.Point(4, 22)
        Me.TabeBay.Name = "TabeBay"
        Me.TabeBay.Padding = New System.Windows.Forms.Padding(3)
        Me.TabeBay.Size = New System.Drawing.Size(246, 535)
        Me.TabeBay.TabIndex = 0
        Me.TabeBay.Text = "Search eBay"
        Me.TabeBay.UseVisualStyleBackColor = True
        '
        'chkeBayMotors
        '
        Me.chkeBayMotors.AutoSize = True
        Me.chkeBayMotors.BackColor = System.Drawing.Color.Transparent
        Me.chkeBayMotors.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkeBayMotors.ForeColor = System.Drawing.Color.Black
        Me.chkeBayMotors.Location = New System.Drawing.Point(148, 516)
        Me.chkeBayMotors.Name = "chkeBayMotors"
        Me.chkeBayMotors.Size = New System.Drawing.Size(85, 17)
        Me.chkeBayMotors.TabIndex = 31
        Me.chkeBayMotors.Text = "eBay Motors"
        Me.chkeBayMotors.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.TreeView1)
        Me.GroupBox7.Controls.Add(Me.btnExpand)
        Me.GroupBox7.Controls.Add(Me.btnBack)
        Me.GroupBox7.Location = New System.Drawing.Point(2, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(242, 172)
        Me.GroupBox7.TabIndex = 30
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Search in"
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.OldLace
        Me.TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView1.ForeColor = System.Drawing.Color.Navy
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Location = New System.Drawing.Point(4, 17)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(236, 127)
        Me.TreeView1.TabIndex = 25
        '
        'btnExpand
        '
        Me.btnExpand.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExpand.Location = New System.Drawing.Point(75, 148)
        Me.btnExpand.Name = "btnExpand"
        Me.btnExpand.Size = New System.Drawing.Size(62, 20)
        Me.btnExpand.TabIndex = 1
        Me.btnExpand.Text = "Expand"
        Me.btnExpand.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.Location = New System.Drawing.Point(12, 148)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(62, 20)
        Me.btnBack.TabIndex = 24
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.CheckBox4)
        Me.GroupBox6.Controls.Add(Me.CheckBox3)
        Me.GroupBox6.Controls.Add(Me.CheckBox2)
        Me.GroupBox6.Controls.Add(Me.CheckBox1)
        Me.GroupBox6.Controls.Add(Me.txtAnd)
        Me.GroupBox6.Controls.Add(Me.txtExact)
        Me.GroupBox6.Controls.Add(Me.txtOr)
        Me.GroupBox6.Controls.Add(Me.txtNot)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(2, 179)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(242, 199)
        Me.GroupBox6.TabIndex = 29
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Item description containing"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(6, 150)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(141, 19)
        Me.CheckBox4.TabIndex = 22
        Me.CheckBox4.Text = "None of these words:"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(6, 106)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(130, 19)
        Me.CheckBox3.TabIndex = 19
        Me.CheckBox3.Text = "Any of these words:"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(6, 62)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(111, 19)
        Me.CheckBox2.TabIndex = 18
        Me.CheckBox2.Text = "All these words:"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(6, 18)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(125, 19)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "This exact phrase:"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'txtAnd
        '
        Me.txtAnd.Location = New System.Drawing.Point(6, 81)
        Me.txtAnd.Name = "txtAnd"
        Me.txtAnd.Size = New System.Drawing.Size(229, 21)
        Me.txtAnd.TabIndex = 17
        Me.txtAnd.Visible = False
        '
        'txtExact
        '
        Me.txtExact.Location = New System.Drawing.Point(6, 37)
        Me.txtExact.Name = "txtExact"
        Me.txtExact.Size = New System.Drawing.Size(229, 21)
        Me.txtExact.TabIndex = 15
        Me.txtExact.Visible = False
        '
        'txtOr
        '
        Me.txtOr.Location = New System.Drawing.Point(6, 125)
        Me.txtOr.Name = "txtOr"
        Me.txtOr.Size = New System.Drawing.Size(229, 21)
        Me.txtOr.TabIndex = 19
        Me.txtOr.Visible = False
        '
        'txtNot
        '
        Me.txtNot.Location = New System.Drawing.Point(5, 169)
        Me.txtNot.Name = "txtNot"
        Me.txtNot.Size = New System.Drawing.Size(229, 21)
        Me.txtNot.TabIndex = 21
        Me.txtNot.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.rdoMax500)
        Me.GroupBox5.Controls.Add(Me.rdoMax300)
        Me.GroupBox5.Controls.Add(Me.rdoMax200)
        Me.GroupBox5.Controls.Add(Me.rdoMax100)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(2, 467)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(242, 44)
        Me.GroupBox5.TabIndex = 28
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Max items to retrieve"
        '
        'rdoMax500
        '
        Me.rdoMax500.AutoSize = True
        Me.rdoMax500.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoMax500.ForeColor = System.Drawing.Color.Black
        Me.rdoMax500.Location = New System.Drawing.Point(148, 18)
        Me.rdoMax500.Name = "rdoMax500"
        Me.rdoMax500.Size = New System.Drawing.Size(46, 19)
        Me.rdoMax500.TabIndex = 6
        Me.rdoMax500.Tag = "500"
        Me.rdoMax500.Text = "500"
        Me.rdoMax500.UseVisualStyleBackColor = True
        '
        'rdoMax300
        '
        Me.rdoMax300.AutoSize = True
        Me.rdoMax300.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoMax300.ForeColor = System.Drawing.Color.Black
        Me.rdoMax300.Location = New System.Drawing.Point(100, 18)
        Me.rdoMax300.Name = "rdoMax300"
        Me.rdoMax300.Size = New System.Drawing.Size(46, 19)
        Me.rdoMax300.TabIndex = 5
        Me.rdoMax300.Tag = "300"
        Me.rdoMax300.Text = "300"
        Me.rdoMax300.UseVisualStyleBackColor = True
        '
        'rdoMax200
        '
        Me.rdoMax200.AutoSize = True
        Me.rdoMax200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoMax200.ForeColor = System.Drawing.Color.Black
        Me.rdoMax200.Location = New System.Drawing.Point(52, 18)
        Me.rdoMax200.Name = "rdoMax200"
        Me.rdoMax200.Size = New System.Drawing.Size(46, 19)
        Me.rdoMax200.TabIndex = 4
        Me.rdoMax200.Tag = "200"
        Me.rdoMax200.Text = "200"
        Me.rdoMax200.UseVisualStyleBackColor = True
        '
        'rdoMax100
        '
        Me.rdoMax100.AutoSize = True
        Me.rdoMax100.Checked = True
        Me.rdoMax100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoMax100.ForeColor = System.Drawing.Color.Black
        Me.rdoMax100.Location = New System.Drawing.Point(4, 18)
        Me.rdoMax100.Name = "rdoMax100"
        Me.rdoMax100.Size = New System.Drawing.Size(46, 19)
        Me.rdoMax100.TabIndex = 3
        Me.rdoMax100.TabStop = True
        Me.rdoMax100.Tag = "100"
        Me.rdoMax100.Text = "100"
        Me.rdoMax100.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.rdoSortByBidCountDesc)
        Me.GroupBox3.Controls.Add(Me.rdoSortByBidCountAsc)
        Me.GroupBox3.Controls.Add(Me.rdoSortByCurrentBidDesc)
        Me.GroupBox3.Controls.Add(Me.rdoSortByCurrentBidAsc)
        Me.GroupBox3.Controls.Add(Me.rdoSortByStartDate)
        Me.GroupBox3.Controls.Add(Me.rdoSortByEndDate)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(2, 381)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(242, 84)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Retrieve these items first"
        '
        'rdoSortByBidCountDesc
        '
        Me.rdoSortByBidCountDesc.AutoSize = True
        Me.rdoSortByBidCountDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoSortByBidCountDesc.ForeColor = System.Drawing.Color.Black
        Me.rdoSortByBidCountDesc.Location = New System.Drawing.Point(136, 58)
        Me.rdoSortByBidCountDesc.Name = "rdoSortByBidCountDesc"
        Me.rdoSortByBidCountDesc.Size = New System.Drawing.Size(78, 19)
        Me.rdoSortByBidCountDesc.TabIndex = 5
        Me.rdoSortByBidCountDesc.Text = "Most bids"
        Me.rdoSortByBidCountDesc.UseVisualStyleBackColor = True
        '
        'rdoSortByBidCountAsc
        '
        Me.rdoSortByBidCountAsc.AutoSize = True
        Me.rdoSortByBidCountAsc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoSortByBidCountAsc.ForeColor = System.Drawing.Color.Black
        Me.rdoSortByBidCountAsc.Location = New System.Drawing.Point(136, 38)
        Me.rdoSortByBidCountAsc.Name = "rdoSortByBidCountAsc"
        Me.rdoSortByBidCountAsc.Size = New System.Drawing.Size(90, 19)
        Me.rdoSortByBidCountAsc.TabIndex = 4
        Me.rdoSortByBidCountAsc.Text = "Fewest bids"
        Me.rdoSortByBidCountAsc.UseVisualStyleBackColor = True
        '
        'rdoSortByCurrentBidDesc
        '
        Me.rdoSortByCurrentBidDesc.AutoSize = True
        Me.rdoSortByCurrentBidDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoSortByCurrentBidDesc.ForeColor = System.Drawing.Color.Black
        Me.rdoSortByCurrentBidDesc.Location = New System.Drawing.Point(136, 18)
        Me.rdoSortByCurrentBidDesc.Name = "rdoSortByCurrentBidDesc"
        Me.rdoSortByCurrentBidDesc.Size = New System.Drawing.Size(93, 19)
        Me.rdoSortByCurrentBidDesc.TabIndex = 3
        Me.rdoSortByCurrentBidDesc.Text = "Highest bids"
        Me.rdoSortByCurrentBidDesc.UseVisualStyleBackColor = True
        '
        'rdoSortByCurrentBidAsc
        '
        Me.rdoSortByCurrentBidAsc.AutoSize = True
        Me.rdoSortByCurrentBidAsc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoSortByCurrentBidAsc.ForeColor = System.Drawing.Color.Black
        Me.rdoSortByCurrentBidAsc.Location = New System.Drawing.Point(4, 56)
        Me.rdoSortByCurrentBidAsc.Name = "rdoSortByCurrentBidAsc"
        Me.rdoSortByCurrentBidAsc.Size = New System.Drawing.Size(90, 19)
        Me.rdoSortByCurrentBidAsc.TabIndex = 2
        Me.rdoSortByCurrentBidAsc.Text = "Lowest bids"
        Me.rdoSortByCurrentBidAsc.UseVisualStyleBackColor = True
        '
        'rdoSortByStartDate
        '
        Me.rdoSortByStartDate.AutoSize = True
        Me.rdoSortByStartDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoSortByStartDate.ForeColor = System.Drawing.Color.Black
        Me.rdoSortByStartDate.Location = New System.Drawing.Point(4, 37)
        Me.rdoSortByStartDate.Name = "rdoSortByStartDate"
        Me.rdoSortByStartDate.Size = New System.Drawing.Size(129, 19)
        Me.rdoSortByStartDate.TabIndex = 1
        Me.rdoSortByStartDate.Text = "Most recently listed"
        Me.rdoSortByStartDate.UseVisualStyleBackColor = True
        '
        'rdoSortByEndDate
        '
        Me.rdoSortByEndDate.AutoSize = True
        Me.rdoSortByEndDate.Checked = True
        Me.rdoSortByEndDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoSortByEndDate.ForeColor = System.Drawing.Color.Black
        Me.rdoSortByEndDate.Location = New System.Drawing.Point(4, 18)
        Me.rdoSortByEndDate.Name = "rdoSortByEndDate"
        Me.rdoSortByEndDate.Size = New System.Drawing.Size(110, 19)
        Me.rdoSortByEndDate.TabIndex = 0
        Me.rdoSortByEndDate.TabStop = True
        Me.rdoSortByEndDate.Text = "Ending soonest"
        Me.rdoSortByEndDate.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(82, 513)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(62, 20)
        Me.btnSearch.TabIndex = 6
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.AutoSize = True
        Me.GroupBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox4.Controls.Add(Me.lvwResults)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(524, 350)
        Me.GroupBox4.TabIndex = 27
        Me.GroupBox4.TabStop = False
        '
        'lvwResults
        '
        Me.lvwResults.BackColor = System.Drawing.Color.AliceBlue
        Me.lvwResults.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvwResults.CheckBoxes = True
        Me.lvwResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Watch, Me.Title, Me.BuyItNowPrice, Me.CurrentBid, Me.TimeLeft, Me.BidCount, Me.Photo})
        Me.lvwResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvwResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvwResults.ForeColor = System.Drawing.Color.Navy
        Me.lvwResults.FullRowSelect = True
        Me.lvwResults.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvwResults.HideSelection = False
        Me.lvwResults.Location = New System.Drawing.Point(3, 16)
        Me.lvwResults.MultiSelect = False
        Me.lvwResults.Name = "lvwResults"
        Me.lvwResults.Scrollable = True
        Me.lvwResults.ShowGroups = False
        Me.lvwResults.Size = New System.Drawing.Size(518, 331)
        Me.lvwResults.TabIndex = 20
        Me.lvwResults.UseCompatibleStateImageBehavior = False
        Me.lvwResults.View = System.Windows.Forms.View.Details
        '
        'Watch
        '
        Me.Watch.Text = "Watch"
        '
        'Title
        '
        Me.Title.Text = "Item Description"
        Me.Title.Width = 277
        '
        'BuyItNowPrice
        '
        Me.BuyItNowPrice.Text = "Buy It Now"
        Me.BuyItNowPrice.Width = 78
        '
        'CurrentBid
        '
        Me.CurrentBid.Text = "Current Bid"
        Me.CurrentBid.Width = 78
        '
        'TimeLeft
        '
        Me.TimeLeft.Text = "Time Left"
        Me.TimeLeft.Width = 98
        '
        'BidCount
        '
        Me.BidCount.Text = "Bids"
        Me.BidCount.Width = 50
        '
        'Photo
        '
        Me.Photo.Text = "Photo"
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSize = True
        Me.GroupBox1.Controls.Add(Me.MenuStrip1)
        Me.GroupBox1.Controls.Add(Me.StatusStrip1)
        Me.GroupBox1.Controls.Add(Me.GroupBox9)
        Me.GroupBox1.Controls.Add(Me.GroupBox10)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(524, 225)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuView, Me.mnuWatch, Me.mnueBay, Me.mnuVeldadex, Me.mnuExit, Me.mnuMyeBay, Me.mnuLists})
        Me.MenuStrip1.Location = New System.Drawing.Point(2, 8)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(364, 24)
        Me.MenuStrip1.TabIndex = 41
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuView
        '
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(41, 20)
        Me.mnuView.Text = "View"
        '
        'mnuWatch
        '
        Me.mnuWatch.Enabled = False
        Me.mnuWatch.Name = "mnuWatch"
        Me.mnuWatch.Size = New System.Drawing.Size(99, 20)
        Me.mnuWatch.Text = "Add to watch list"
        '
        'mnueBay
        '
        Me.mnueBay.Name = "mnueBay"
        Me.mnueBay.Size = New System.Drawing.Size(43, 20)
        Me.mnueBay.Text = "eBay"
        '
        'mnuVeldadex
        '
        Me.mnuVeldadex.Name = "mnuVeldadex"
        Me.mnuVeldadex.Size = New System.Drawing.Size(76, 20)
        Me.mnuVeldadex.Text = "auctionhelper.example"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(37, 20)
        Me.mnuExit.Text = "Exit"
        '
        'mnuMyeBay
        '
        Me.mnuMyeBay.BackColor = System.Drawing.Color.Transparent
        Me.mnuMyeBay.CheckOnClick = True
        Me.mnuMyeBay.Name = "mnuMyeBay"
        Me.mnuMyeBay.Size = New System.Drawing.Size(60, 20)
        Me.mnuMyeBay.Text = "My eBay"
        '
        'mnuLists
        '
        Me.mnuLists.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuList0, Me.mnuList1})
        Me.mnuLists.ForeColor = System.Drawing.Color.RoyalBlue
        Me.mnuLists.Name = "mnuLists"
        Me.mnuLists.Size = New System.Drawing.Size(66, 20)
        Me.mnuLists.Text = "Watch list"
        Me.mnuLists.Visible = False
        '
        'mnuList0
        '
        Me.mnuList0.Name = "mnuList0"
        Me.mnuList0.Size = New System.Drawing.Size(123, 22)
        Me.mnuList0.Text = "Bid list"
        '
        'mnuList1
        '
        Me.mnuList1.Name = "mnuList1"
        Me.mnuList1.Size = New System.Drawing.Size(123, 22)
        Me.mnuList1.Text = "Won list"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(3, 200)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(518, 22)
        Me.StatusStrip1.TabIndex = 6
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.SteelBlue
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(43, 17)
        Me.StatusLabel.Text = "Ready"
        '
        'GroupBox9
        '
        Me.GroupBox9.AutoSize = True
        Me.GroupBox9.Controls.Add(Me.lblSubTitle)
        Me.GroupBox9.Controls.Add(Me.btnBid)
        Me.GroupBox9.Controls.Add(Me.btnDetail)
        Me.GroupBox9.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupBox9.Location = New System.Drawing.Point(212, 36)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(310, 198)
        Me.GroupBox9.TabIndex = 38
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Current Item "
        '
        'lblSubTitle
        '
        Me.lblSubTitle.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblSubTitle.AutoSize = True
        Me.lblSubTitle.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblSubTitle.Location = New System.Drawing.Point(4, 134)
        Me.lblSubTitle.Name = "lblSubTitle"
        Me.lblSubTitle.Size = New System.Drawing.Size(0, 13)
        Me.lblSubTitle.TabIndex = 42
        Me.lblSubTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBid
        '
        Me.btnBid.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnBid.Location = New System.Drawing.Point(90, 156)
        Me.btnBid.Name = "btnBid"
        Me.btnBid.Size = New System.Drawing.Size(72, 23)
        Me.btnBid.TabIndex = 41
        Me.btnBid.Text = "Place a Bid"
        Me.btnBid.UseVisualStyleBackColor = True
        Me.btnBid.Visible = False
        '
        'btnDetail
        '
        Me.btnDetail.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDetail.Location = New System.Drawing.Point(17, 156)
        Me.btnDetail.Name = "btnDetail"
        Me.btnDetail.Size = New System.Drawing.Size(72, 23)
        Me.btnDetail.TabIndex = 40
        Me.btnDetail.Text = "View Detail "
        Me.btnDetail.UseVisualStyleBackColor = True
        Me.btnDetail.Visible = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox1)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblItemNumber)
        Me.FlowLayoutPanel1.Controls.Add(Me.piceBayLogo)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(4, 14)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(286, 114)
        Me.FlowLayoutPanel1.TabIndex = 39
        '
        'lblItemNumber
        '
        Me.lblItemNumber.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblItemNumber.AutoSize = True
        Me.lblItemNumber.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItemNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblItemNumber.Location = New System.Drawing.Point(109, 21)
        Me.lblItemNumber.Name = "lblItemNumber"
        Me.lblItemNumber.Size = New System.Drawing.Size(0, 14)
        Me.lblItemNumber.TabIndex = 38
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.btnClearList)
        Me.GroupBox10.Controls.Add(Me.btnRemove)
        Me.GroupBox10.Controls.Add(Me.lvwPrevious)
        Me.GroupBox10.Controls.Add(Me.btnViewPrev)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 36)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(202, 191)
        Me.GroupBox10.TabIndex = 39
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Previously Viewed Items"
        '
        'btnClearList
        '
        Me.btnClearList.Location = New System.Drawing.Point(8, 153)
        Me.btnClearList.Name = "btnClearList"
        Me.btnClearList.Size = New System.Drawing.Size(62, 23)
        Me.btnClearList.TabIndex = 39
        Me.btnClearList.Text = "Clear List"
        Me.btnClearList.UseVisualStyleBackColor = True
        Me.btnClearList.Visible = False
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(71, 153)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(62, 23)
        Me.btnRemove.TabIndex = 38
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.UseVisualStyleBackColor = True
        Me.btnRemove.Visible = False
        '
        'lvwPrevious
        '
        Me.lvwPrevious.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvwPrevious.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvwPrevious.LargeImageList = Me.ImageList1
        Me.lvwPrevious.Location = New System.Drawing.Point(4, 18)
        Me.lvwPrevious.MultiSelect = False
        Me.lvwPrevious.Name = "lvwPrevious"
        Me.lvwPrevious.Size = New System.Drawing.Size(192, 124)
        Me.lvwPrevious.TabIndex = 37
        Me.lvwPrevious.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Previously viewed items"
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'btnViewPrev
        '
        Me.btnViewPrev.Location = New System.Drawing.Point(134, 153)
        Me.btnViewPrev.Name = "btnViewPrev"
        Me.btnViewPrev.Size = New System.Drawing.Size(62, 23)
        Me.btnViewPrev.TabIndex = 36
        Me.btnViewPrev.Text = "View >>"
        Me.btnViewPrev.UseVisualStyleBackColor = True
        Me.btnViewPrev.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Honeydew
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(260, 580)
        Me.Panel1.TabIndex = 16
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.Honeydew
        Me.Splitter1.Location = New System.Drawing.Point(260, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(6, 580)
        Me.Splitter1.TabIndex = 17
        Me.Splitter1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel2.Controls.Add(Me.GroupBox4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(266, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(524, 350)
        Me.Panel2.TabIndex = 18
        '
        'Splitter2
        '
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter2.Location = New System.Drawing.Point(266, 350)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(524, 5)
        Me.Splitter2.TabIndex = 19
        Me.Splitter2.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(266, 355)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(524, 225)
        Me.Panel3.TabIndex = 20
        '
        'CategoriesBindingSource
        '
        Me.CategoriesBindingSource.DataMember = "Categories"
        Me.CategoriesBindingSource.DataSource = Me.VeldadexDataSet
        '
        'VeldadexDataSet
        '
        Me.VeldadexDataSet.DataSetName = "VeldadexDataSet"
        Me.VeldadexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CategoriesTableAdapter
        '
        Me.CategoriesTableAdapter.ClearBeforeFill = True
        '
        'MotorsBindingSource
        '
        Me.MotorsBindingSource.DataMember = "Motors"
        Me.MotorsBindingSource.DataSource = Me.VeldadexDataSet
        '
        'MotorsTableAdapter
        '
        Me.MotorsTableAdapter.ClearBeforeFill = True
        '
        'SysBindingSource
        '
        Me.SysBindingSource.DataMember = "SysSetup"
        Me.SysBindingSource.DataSource = Me.VeldadexDataSet
        '
        'SysTableAdapter
        '
        Me.SysTableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'piceBayLogo
        '
        Me.piceBayLogo.Image = My.Resources.Resources.Right_Now_108x45
        Me.piceBayLogo.Location = New System.Drawing.Point(115, 3)
        Me.piceBayLogo.Name = "piceBayLogo"
        Me.piceBayLogo.Size = New System.Drawing.Size(100, 50)
        Me.piceBayLogo.TabIndex = 42
        Me.piceBayLogo.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(790, 580)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Splitter2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "Veldadex"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabeBay.ResumeLayout(False)
        Me.TabeBay.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VeldadexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.piceBayLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
