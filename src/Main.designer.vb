<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents CurrentMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CurrentNameStr As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CurrentPotence As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CurrentTime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 系统管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 注销用户ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 退出系统ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents 查找信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 综合信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 货源信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 车源信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 物流公司ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 发布信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 发布货源ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 发布车源ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents 信息管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 已发车源管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 已发货源管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 我的收藏ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 我收藏车源ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 我收藏的货源ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 常用工具ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 计算器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 计事本ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 电子地图ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 天气查询ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 手机号查询ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 违章积分查询ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 城市线路查询ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 高速公路查询ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 路况信息查询ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 系统帮助ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 联系客服ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于软件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents 我收藏的海运信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 我收藏的空运信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 我收藏的快递信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 我收藏的搬家信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 我收藏的物流公司ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    '注意:  以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.系统管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.注销用户ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.退出系统ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.查找信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.综合信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.货源信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.车源信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.物流公司ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.发布信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.发布货源ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.发布车源ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.信息管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.已发车源管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.已发货源管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.我的收藏ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.我收藏车源ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.我收藏的货源ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.我收藏的海运信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.我收藏的空运信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.我收藏的快递信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.我收藏的搬家信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.我收藏的物流公司ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.常用工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.计算器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.计事本ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.电子地图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.天气查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.手机号查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.违章积分查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.城市线路查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.高速公路查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.路况信息查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.系统帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.联系客服ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.关于软件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusBar = New System.Windows.Forms.StatusStrip
        Me.CurrentMessage = New System.Windows.Forms.ToolStripStatusLabel
        Me.CurrentNameStr = New System.Windows.Forms.ToolStripStatusLabel
        Me.CurrentPotence = New System.Windows.Forms.ToolStripStatusLabel
        Me.CurrentTime = New System.Windows.Forms.ToolStripStatusLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.系统管理ToolStripMenuItem, Me.查找信息ToolStripMenuItem, Me.发布信息ToolStripMenuItem, Me.信息管理ToolStripMenuItem, Me.我的收藏ToolStripMenuItem, Me.常用工具ToolStripMenuItem, Me.系统帮助ToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        '系统管理ToolStripMenuItem
        '
        Me.系统管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.注销用户ToolStripMenuItem, Me.退出系统ToolStripMenuItem})
        Me.系统管理ToolStripMenuItem.Name = "系统管理ToolStripMenuItem"
        Me.系统管理ToolStripMenuItem.Text = "系统管理"
        Me.注销用户ToolStripMenuItem.Name = "注销用户ToolStripMenuItem"
        Me.注销用户ToolStripMenuItem.Text = "注销用户"
        Me.退出系统ToolStripMenuItem.Name = "退出系统ToolStripMenuItem"
        Me.退出系统ToolStripMenuItem.Text = "退出系统"
        '
        '查找信息ToolStripMenuItem
        '
        Me.查找信息ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.综合信息ToolStripMenuItem, Me.货源信息ToolStripMenuItem, Me.车源信息ToolStripMenuItem, Me.物流公司ToolStripMenuItem})
        Me.查找信息ToolStripMenuItem.Name = "查找信息ToolStripMenuItem"
        Me.查找信息ToolStripMenuItem.Text = "查找信息"
        Me.综合信息ToolStripMenuItem.Name = "综合信息ToolStripMenuItem"
        Me.综合信息ToolStripMenuItem.Text = "综合信息"
        Me.货源信息ToolStripMenuItem.Name = "货源信息ToolStripMenuItem"
        Me.货源信息ToolStripMenuItem.Text = "货源信息"
        Me.车源信息ToolStripMenuItem.Name = "车源信息ToolStripMenuItem"
        Me.车源信息ToolStripMenuItem.Text = "车源信息"
        Me.物流公司ToolStripMenuItem.Name = "物流公司ToolStripMenuItem"
        Me.物流公司ToolStripMenuItem.Text = "物流公司"
        '
        '发布信息ToolStripMenuItem
        '
        Me.发布信息ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.发布货源ToolStripMenuItem, Me.发布车源ToolStripMenuItem})
        Me.发布信息ToolStripMenuItem.Name = "发布信息ToolStripMenuItem"
        Me.发布信息ToolStripMenuItem.Text = "发布信息"
        Me.发布货源ToolStripMenuItem.Name = "发布货源ToolStripMenuItem"
        Me.发布货源ToolStripMenuItem.Text = "发布货源"
        Me.发布车源ToolStripMenuItem.Name = "发布车源ToolStripMenuItem"
        Me.发布车源ToolStripMenuItem.Text = "发布车源"
        '
        '信息管理ToolStripMenuItem
        '
        Me.信息管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.已发车源管理ToolStripMenuItem, Me.已发货源管理ToolStripMenuItem})
        Me.信息管理ToolStripMenuItem.Name = "信息管理ToolStripMenuItem"
        Me.信息管理ToolStripMenuItem.Text = "信息管理"
        Me.已发车源管理ToolStripMenuItem.Name = "已发车源管理ToolStripMenuItem"
        Me.已发车源管理ToolStripMenuItem.Text = "已发车源管理"
        Me.已发货源管理ToolStripMenuItem.Name = "已发货源管理ToolStripMenuItem"
        Me.已发货源管理ToolStripMenuItem.Text = "已发货源管理"
        '
        '我的收藏ToolStripMenuItem
        '
        Me.我的收藏ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.我收藏车源ToolStripMenuItem, Me.我收藏的货源ToolStripMenuItem, Me.我收藏的海运信息ToolStripMenuItem, Me.我收藏的空运信息ToolStripMenuItem, Me.我收藏的快递信息ToolStripMenuItem, Me.我收藏的搬家信息ToolStripMenuItem, Me.我收藏的物流公司ToolStripMenuItem})
        Me.我的收藏ToolStripMenuItem.Name = "我的收藏ToolStripMenuItem"
        Me.我的收藏ToolStripMenuItem.Text = "我的收藏"
        Me.我收藏车源ToolStripMenuItem.Name = "我收藏车源ToolStripMenuItem"
        Me.我收藏车源ToolStripMenuItem.Text = "我收藏车源"
        Me.我收藏的货源ToolStripMenuItem.Name = "我收藏的货源ToolStripMenuItem"
        Me.我收藏的货源ToolStripMenuItem.Text = "我收藏的货源"
        Me.我收藏的海运信息ToolStripMenuItem.Name = "我收藏的海运信息ToolStripMenuItem"
        Me.我收藏的海运信息ToolStripMenuItem.Text = "我收藏的海运信息"
        Me.我收藏的空运信息ToolStripMenuItem.Name = "我收藏的空运信息ToolStripMenuItem"
        Me.我收藏的空运信息ToolStripMenuItem.Text = "我收藏的空运信息"
        Me.我收藏的快递信息ToolStripMenuItem.Name = "我收藏的快递信息ToolStripMenuItem"
        Me.我收藏的快递信息ToolStripMenuItem.Text = "我收藏的快递信息"
        Me.我收藏的搬家信息ToolStripMenuItem.Name = "我收藏的搬家信息ToolStripMenuItem"
        Me.我收藏的搬家信息ToolStripMenuItem.Text = "我收藏的搬家信息"
        Me.我收藏的物流公司ToolStripMenuItem.Name = "我收藏的物流公司ToolStripMenuItem"
        Me.我收藏的物流公司ToolStripMenuItem.Text = "我收藏的物流公司"
        '
        '常用工具ToolStripMenuItem
        '
        Me.常用工具ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.计算器ToolStripMenuItem, Me.计事本ToolStripMenuItem, Me.电子地图ToolStripMenuItem, Me.天气查询ToolStripMenuItem, Me.手机号查询ToolStripMenuItem, Me.违章积分查询ToolStripMenuItem, Me.城市线路查询ToolStripMenuItem, Me.高速公路查询ToolStripMenuItem, Me.路况信息查询ToolStripMenuItem})
        Me.常用工具ToolStripMenuItem.Name = "常用工具ToolStripMenuItem"
        Me.常用工具ToolStripMenuItem.Text = "常用工具"
        Me.计算器ToolStripMenuItem.Name = "计算器ToolStripMenuItem"
        Me.计算器ToolStripMenuItem.Text = "计算器"
        Me.计事本ToolStripMenuItem.Name = "计事本ToolStripMenuItem"
        Me.计事本ToolStripMenuItem.Text = "计事本"
        Me.电子地图ToolStripMenuItem.Name = "电子地图ToolStripMenuItem"
        Me.电子地图ToolStripMenuItem.Text = "电子地图"
        Me.天气查询ToolStripMenuItem.Name = "天气查询ToolStripMenuItem"
        Me.天气查询ToolStripMenuItem.Text = "天气查询"
        Me.手机号查询ToolStripMenuItem.Name = "手机号查询ToolStripMenuItem"
        Me.手机号查询ToolStripMenuItem.Text = "手机号查询"
        Me.违章积分查询ToolStripMenuItem.Name = "违章积分查询ToolStripMenuItem"
        Me.违章积分查询ToolStripMenuItem.Text = "违章积分查询"
        Me.城市线路查询ToolStripMenuItem.Name = "城市线路查询ToolStripMenuItem"
        Me.城市线路查询ToolStripMenuItem.Text = "城市线路查询"
        Me.高速公路查询ToolStripMenuItem.Name = "高速公路查询ToolStripMenuItem"
        Me.高速公路查询ToolStripMenuItem.Text = "高速公路查询"
        Me.路况信息查询ToolStripMenuItem.Name = "路况信息查询ToolStripMenuItem"
        Me.路况信息查询ToolStripMenuItem.Text = "路况信息查询"
        '
        '系统帮助ToolStripMenuItem
        '
        Me.系统帮助ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.联系客服ToolStripMenuItem, Me.关于软件ToolStripMenuItem})
        Me.系统帮助ToolStripMenuItem.Name = "系统帮助ToolStripMenuItem"
        Me.系统帮助ToolStripMenuItem.Text = "系统帮助"
        Me.联系客服ToolStripMenuItem.Name = "联系客服ToolStripMenuItem"
        Me.联系客服ToolStripMenuItem.Text = "联系客服"
        Me.关于软件ToolStripMenuItem.Name = "关于软件ToolStripMenuItem"
        Me.关于软件ToolStripMenuItem.Text = "关于软件"
        '
        'StatusBar
        '
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentMessage, Me.CurrentNameStr, Me.CurrentPotence, Me.CurrentTime})
        Me.StatusBar.Name = "StatusBar"
        Me.CurrentMessage.Name = "CurrentMessage"
        Me.CurrentMessage.Spring = True
        Me.CurrentMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CurrentNameStr.Name = "CurrentNameStr"
        Me.CurrentPotence.Name = "CurrentPotence"
        Me.CurrentTime.Name = "CurrentTime"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TreeView1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(180, 500)
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Name = "TreeView1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "信息列表"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.ComboBox3)
        Me.Panel2.Controls.Add(Me.ComboBox4)
        Me.Panel2.Controls.Add(Me.ComboBox5)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(700, 34)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "关键字"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(60, 6)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(150, 21)
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(220, 6)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(110, 20)
        '
        'ComboBox4
        '
        Me.ComboBox4.Location = New System.Drawing.Point(340, 6)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(110, 20)
        '
        'ComboBox5
        '
        Me.ComboBox5.Location = New System.Drawing.Point(460, 6)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(110, 20)
        '
        'DataGridView1
        '
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.AllowUserToAddRows = False
        '
        'TabPage2
        '
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "我的信息"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "LORNETOR"
        '
        'Main
        '
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LORNETOR"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
