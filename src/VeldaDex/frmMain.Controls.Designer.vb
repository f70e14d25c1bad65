Imports VeldaDex.com.ebay.developer
Namespace Global.VeldaDex
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lvwResults As System.Windows.Forms.ListView
    Friend WithEvents Title As System.Windows.Forms.ColumnHeader
    Friend WithEvents BuyItNowPrice As System.Windows.Forms.ColumnHeader
    Friend WithEvents CurrentBid As System.Windows.Forms.ColumnHeader
    Friend WithEvents TimeLeft As System.Windows.Forms.ColumnHeader
    Friend WithEvents BidCount As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents CategoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VeldadexDataSet As Global.VeldaDex.VeldadexDataSet
    Friend WithEvents CategoriesTableAdapter As Global.VeldaDex.VeldadexDataSetTableAdapters.CategoriesTableAdapter
    Friend WithEvents TabeBay As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoSortByEndDate As System.Windows.Forms.RadioButton
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnExpand As System.Windows.Forms.Button
    Friend WithEvents txtAnd As System.Windows.Forms.TextBox
    Friend WithEvents txtOr As System.Windows.Forms.TextBox
    Friend WithEvents txtNot As System.Windows.Forms.TextBox
    Friend WithEvents txtExact As System.Windows.Forms.TextBox
    Friend WithEvents rdoSortByBidCountDesc As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSortByBidCountAsc As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSortByCurrentBidDesc As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSortByCurrentBidAsc As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSortByStartDate As System.Windows.Forms.RadioButton
    Friend WithEvents Photo As System.Windows.Forms.ColumnHeader
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoMax500 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMax300 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMax200 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMax100 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Watch As System.Windows.Forms.ColumnHeader
    Friend WithEvents chkeBayMotors As System.Windows.Forms.CheckBox
    Friend WithEvents MotorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MotorsTableAdapter As Global.VeldaDex.VeldadexDataSetTableAdapters.MotorsTableAdapter
    Friend WithEvents SysBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysTableAdapter As Global.VeldaDex.VeldadexDataSetTableAdapters.SysSetupTableAdapter
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnueBay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVeldadex As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMyeBay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLists As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuList0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuList1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSubTitle As System.Windows.Forms.Label
    Friend WithEvents btnBid As System.Windows.Forms.Button
    Friend WithEvents btnDetail As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblItemNumber As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClearList As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents lvwPrevious As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnViewPrev As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents piceBayLogo As System.Windows.Forms.PictureBox

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
End Class
End Namespace
