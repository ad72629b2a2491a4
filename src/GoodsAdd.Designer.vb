<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GoodsAdd
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 轻货ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 重货ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 抛货ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 零担ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 设备ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 事故车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip5 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 挂车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 半挂车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 单桥车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 双桥车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 高栏车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 平板车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保温车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 冷藏车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 棉被车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 小货车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 大货车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 封闭车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 半封闭车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自卸车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 起重车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 避震车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 大篷车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 罐车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 集装箱车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip4 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 米以下ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 米ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 米ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 米ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 米ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 米ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 米ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 米ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 米ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 米ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 米ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 米以上ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 粮食ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 小麦ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 大米ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 大豆ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 玉米ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 其他豆类ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 蔬菜ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 白菜ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 萝卜ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 土豆ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 无葱ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 大葱ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 大蒜ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 豆角ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 青椒ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 黄瓜ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 番茄ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 水果ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 桃ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 梨ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 苹果ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 香蕉ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 菠萝ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 桔子ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 甘蔗ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 葡萄ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 西瓜ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 哈密瓜ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 牲畜ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 牛ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 羊ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 猪ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 马ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 其它ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 煤炭ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 焦炭ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 玻璃ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 铁粉ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 硅铁ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 电石ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 油漆ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 卷纸ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 毛发ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 原料ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 饲料ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 配件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 矿产ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 仪器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 电器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 家具ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 建材ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 钢材ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 木材ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 铸件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 药材ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 医药ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 食品ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 农产品ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 畜产品ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip6 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 有车速联系ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 价格面议ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 价高急走ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 价格好商量ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 求多部车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 车型不限ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 吨位不限ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 随车装ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 马上装车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 今天订货明早装车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 晚上也可装车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 装车付一半运费货到付清ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 货到就卸不压车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.轻货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.重货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.抛货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.零担ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.设备ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.事故车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip5 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.挂车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.半挂车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.单桥车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.双桥车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.高栏车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.平板车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.保温车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.冷藏车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.棉被车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.小货车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.大货车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.封闭车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.半封闭车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.自卸车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.起重车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.避震车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.大篷车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.罐车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.集装箱车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.米以下ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.米ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.米ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.米ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.米ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.米ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.米ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.米ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.米ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.米ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.米ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.米以上ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.粮食ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.小麦ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.大米ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.大豆ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.玉米ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.其他豆类ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.蔬菜ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.白菜ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.萝卜ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.土豆ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.无葱ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.大葱ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.大蒜ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.豆角ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.青椒ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.黄瓜ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.番茄ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.水果ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.桃ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.梨ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.苹果ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.香蕉ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.菠萝ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.桔子ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.甘蔗ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.葡萄ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.西瓜ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.哈密瓜ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.牲畜ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.牛ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.羊ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.猪ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.马ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.其它ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.煤炭ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.焦炭ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.玻璃ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.铁粉ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.硅铁ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.电石ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.油漆ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.卷纸ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.毛发ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.原料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.饲料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.配件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.矿产ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.仪器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.电器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.家具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.建材ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.钢材ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.木材ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.铸件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.药材ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.医药ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.食品ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.农产品ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.畜产品ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip6 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.有车速联系ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.价格面议ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.价高急走ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.价格好商量ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.求多部车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.车型不限ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.吨位不限ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.随车装ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.马上装车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.今天订货明早装车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.晚上也可装车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.装车付一半运费货到付清ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.货到就卸不压车ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Button35 = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip5.SuspendLayout()
        Me.ContextMenuStrip4.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ComboBox4)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(15, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(559, 70)
        Me.Panel1.TabIndex = 3
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(243, 35)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(177, 22)
        Me.ComboBox4.TabIndex = 1
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(243, 9)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(177, 22)
        Me.ComboBox2.TabIndex = 1
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(85, 35)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(153, 22)
        Me.ComboBox3.TabIndex = 1
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(85, 9)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(153, 22)
        Me.ComboBox1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 14)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "到 达 地："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "出 发 地："
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(101, 294)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(471, 75)
        Me.TextBox2.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.ComboBox6)
        Me.GroupBox1.Controls.Add(Me.ComboBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox9)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(15, 85)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(559, 203)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "车辆档案"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(331, 105)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(119, 23)
        Me.DateTimePicker1.TabIndex = 5
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(264, 166)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(68, 18)
        Me.CheckBox4.TabIndex = 4
        Me.CheckBox4.Text = "危险品"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(210, 166)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(54, 18)
        Me.CheckBox3.TabIndex = 4
        Me.CheckBox3.Text = "易碎"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(150, 166)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(54, 18)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "防潮"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(86, 165)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(54, 18)
        Me.CheckBox1.TabIndex = 4
        Me.CheckBox1.Text = "向上"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(331, 49)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(222, 22)
        Me.ComboBox6.TabIndex = 2
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(84, 49)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(170, 22)
        Me.ComboBox5.TabIndex = 2
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(85, 106)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(98, 23)
        Me.TextBox9.TabIndex = 1
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(85, 135)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(169, 23)
        Me.TextBox8.TabIndex = 1
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(331, 135)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(222, 23)
        Me.TextBox7.TabIndex = 1
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(114, 323)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(140, 23)
        Me.TextBox6.TabIndex = 1
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(331, 77)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(119, 23)
        Me.TextBox5.TabIndex = 1
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(84, 74)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(99, 23)
        Me.TextBox4.TabIndex = 1
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(84, 17)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(469, 23)
        Me.TextBox3.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(261, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 14)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "货物类型："
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(261, 83)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 14)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "货物重量： "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(44, 323)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 14)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "电子邮件："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(261, 109)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 14)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "有 效 期： "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(261, 141)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 14)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "联系电话："
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(451, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 14)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "吨"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(186, 109)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 14)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "立方"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(186, 79)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 14)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "件"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 14)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "货物数量： "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(19, 166)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 14)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "注意事项："
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(19, 135)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 14)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "联 系 人："
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 14)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "货物体积："
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 14)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "包装方式："
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 14)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "货物名称："
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(294, 481)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(125, 36)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "取消关闭"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(122, 481)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 36)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "发布货源"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.轻货ToolStripMenuItem, Me.重货ToolStripMenuItem, Me.抛货ToolStripMenuItem, Me.零担ToolStripMenuItem, Me.设备ToolStripMenuItem, Me.事故车ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(107, 136)
        '
        '轻货ToolStripMenuItem
        '
        Me.轻货ToolStripMenuItem.Name = "轻货ToolStripMenuItem"
        Me.轻货ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.轻货ToolStripMenuItem.Text = "轻货"
        '
        '重货ToolStripMenuItem
        '
        Me.重货ToolStripMenuItem.Name = "重货ToolStripMenuItem"
        Me.重货ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.重货ToolStripMenuItem.Text = "重货"
        '
        '抛货ToolStripMenuItem
        '
        Me.抛货ToolStripMenuItem.Name = "抛货ToolStripMenuItem"
        Me.抛货ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.抛货ToolStripMenuItem.Text = "抛货"
        '
        '零担ToolStripMenuItem
        '
        Me.零担ToolStripMenuItem.Name = "零担ToolStripMenuItem"
        Me.零担ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.零担ToolStripMenuItem.Text = "零担"
        '
        '设备ToolStripMenuItem
        '
        Me.设备ToolStripMenuItem.Name = "设备ToolStripMenuItem"
        Me.设备ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.设备ToolStripMenuItem.Text = "设备"
        '
        '事故车ToolStripMenuItem
        '
        Me.事故车ToolStripMenuItem.Name = "事故车ToolStripMenuItem"
        Me.事故车ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.事故车ToolStripMenuItem.Text = "事故车"
        '
        'ContextMenuStrip5
        '
        Me.ContextMenuStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.挂车ToolStripMenuItem, Me.半挂车ToolStripMenuItem, Me.单桥车ToolStripMenuItem, Me.双桥车ToolStripMenuItem, Me.高栏车ToolStripMenuItem, Me.平板车ToolStripMenuItem, Me.保温车ToolStripMenuItem, Me.冷藏车ToolStripMenuItem, Me.棉被车ToolStripMenuItem, Me.小货车ToolStripMenuItem, Me.大货车ToolStripMenuItem, Me.封闭车ToolStripMenuItem, Me.半封闭车ToolStripMenuItem, Me.自卸车ToolStripMenuItem, Me.起重车ToolStripMenuItem, Me.避震车ToolStripMenuItem, Me.大篷车ToolStripMenuItem, Me.罐车ToolStripMenuItem, Me.集装箱车ToolStripMenuItem})
        Me.ContextMenuStrip5.Name = "ContextMenuStrip5"
        Me.ContextMenuStrip5.Size = New System.Drawing.Size(119, 422)
        '
        '挂车ToolStripMenuItem
        '
        Me.挂车ToolStripMenuItem.Name = "挂车ToolStripMenuItem"
        Me.挂车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.挂车ToolStripMenuItem.Text = "挂车"
        '
        '半挂车ToolStripMenuItem
        '
        Me.半挂车ToolStripMenuItem.Name = "半挂车ToolStripMenuItem"
        Me.半挂车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.半挂车ToolStripMenuItem.Text = "半挂车"
        '
        '单桥车ToolStripMenuItem
        '
        Me.单桥车ToolStripMenuItem.Name = "单桥车ToolStripMenuItem"
        Me.单桥车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.单桥车ToolStripMenuItem.Text = "单桥车"
        '
        '双桥车ToolStripMenuItem
        '
        Me.双桥车ToolStripMenuItem.Name = "双桥车ToolStripMenuItem"
        Me.双桥车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.双桥车ToolStripMenuItem.Text = "双桥车"
        '
        '高栏车ToolStripMenuItem
        '
        Me.高栏车ToolStripMenuItem.Name = "高栏车ToolStripMenuItem"
        Me.高栏车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.高栏车ToolStripMenuItem.Text = "高栏车"
        '
        '平板车ToolStripMenuItem
        '
        Me.平板车ToolStripMenuItem.Name = "平板车ToolStripMenuItem"
        Me.平板车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.平板车ToolStripMenuItem.Text = "平板车"
        '
        '保温车ToolStripMenuItem
        '
        Me.保温车ToolStripMenuItem.Name = "保温车ToolStripMenuItem"
        Me.保温车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.保温车ToolStripMenuItem.Text = "保温车"
        '
        '冷藏车ToolStripMenuItem
        '
        Me.冷藏车ToolStripMenuItem.Name = "冷藏车ToolStripMenuItem"
        Me.冷藏车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.冷藏车ToolStripMenuItem.Text = "冷藏车"
        '
        '棉被车ToolStripMenuItem
        '
        Me.棉被车ToolStripMenuItem.Name = "棉被车ToolStripMenuItem"
        Me.棉被车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.棉被车ToolStripMenuItem.Text = "棉被车"
        '
        '小货车ToolStripMenuItem
        '
        Me.小货车ToolStripMenuItem.Name = "小货车ToolStripMenuItem"
        Me.小货车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.小货车ToolStripMenuItem.Text = "小货车"
        '
        '大货车ToolStripMenuItem
        '
        Me.大货车ToolStripMenuItem.Name = "大货车ToolStripMenuItem"
        Me.大货车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.大货车ToolStripMenuItem.Text = "大货车"
        '
        '封闭车ToolStripMenuItem
        '
        Me.封闭车ToolStripMenuItem.Name = "封闭车ToolStripMenuItem"
        Me.封闭车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.封闭车ToolStripMenuItem.Text = "封闭车"
        '
        '半封闭车ToolStripMenuItem
        '
        Me.半封闭车ToolStripMenuItem.Name = "半封闭车ToolStripMenuItem"
        Me.半封闭车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.半封闭车ToolStripMenuItem.Text = "半封闭车"
        '
        '自卸车ToolStripMenuItem
        '
        Me.自卸车ToolStripMenuItem.Name = "自卸车ToolStripMenuItem"
        Me.自卸车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.自卸车ToolStripMenuItem.Text = "自卸车"
        '
        '起重车ToolStripMenuItem
        '
        Me.起重车ToolStripMenuItem.Name = "起重车ToolStripMenuItem"
        Me.起重车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.起重车ToolStripMenuItem.Text = "起重车"
        '
        '避震车ToolStripMenuItem
        '
        Me.避震车ToolStripMenuItem.Name = "避震车ToolStripMenuItem"
        Me.避震车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.避震车ToolStripMenuItem.Text = "避震车"
        '
        '大篷车ToolStripMenuItem
        '
        Me.大篷车ToolStripMenuItem.Name = "大篷车ToolStripMenuItem"
        Me.大篷车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.大篷车ToolStripMenuItem.Text = "大篷车"
        '
        '罐车ToolStripMenuItem
        '
        Me.罐车ToolStripMenuItem.Name = "罐车ToolStripMenuItem"
        Me.罐车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.罐车ToolStripMenuItem.Text = "罐车"
        '
        '集装箱车ToolStripMenuItem
        '
        Me.集装箱车ToolStripMenuItem.Name = "集装箱车ToolStripMenuItem"
        Me.集装箱车ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.集装箱车ToolStripMenuItem.Text = "集装箱车"
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.米以下ToolStripMenuItem, Me.米ToolStripMenuItem, Me.米ToolStripMenuItem1, Me.米ToolStripMenuItem2, Me.米ToolStripMenuItem3, Me.米ToolStripMenuItem4, Me.米ToolStripMenuItem5, Me.米ToolStripMenuItem6, Me.米ToolStripMenuItem7, Me.米ToolStripMenuItem8, Me.米ToolStripMenuItem9, Me.米以上ToolStripMenuItem})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip4"
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(119, 268)
        '
        '米以下ToolStripMenuItem
        '
        Me.米以下ToolStripMenuItem.Name = "米以下ToolStripMenuItem"
        Me.米以下ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.米以下ToolStripMenuItem.Text = "4米以下"
        '
        '米ToolStripMenuItem
        '
        Me.米ToolStripMenuItem.Name = "米ToolStripMenuItem"
        Me.米ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.米ToolStripMenuItem.Text = "4-5米"
        '
        '米ToolStripMenuItem1
        '
        Me.米ToolStripMenuItem1.Name = "米ToolStripMenuItem1"
        Me.米ToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.米ToolStripMenuItem1.Text = "5-6米"
        '
        '米ToolStripMenuItem2
        '
        Me.米ToolStripMenuItem2.Name = "米ToolStripMenuItem2"
        Me.米ToolStripMenuItem2.Size = New System.Drawing.Size(118, 22)
        Me.米ToolStripMenuItem2.Text = "5-7米"
        '
        '米ToolStripMenuItem3
        '
        Me.米ToolStripMenuItem3.Name = "米ToolStripMenuItem3"
        Me.米ToolStripMenuItem3.Size = New System.Drawing.Size(118, 22)
        Me.米ToolStripMenuItem3.Text = "7-8米"
        '
        '米ToolStripMenuItem4
        '
        Me.米ToolStripMenuItem4.Name = "米ToolStripMenuItem4"
        Me.米ToolStripMenuItem4.Size = New System.Drawing.Size(118, 22)
        Me.米ToolStripMenuItem4.Text = "8-9米"
        '
        '米ToolStripMenuItem5
        '
        Me.米ToolStripMenuItem5.Name = "米ToolStripMenuItem5"
        Me.米ToolStripMenuItem5.Size = New System.Drawing.Size(118, 22)
        Me.米ToolStripMenuItem5.Text = "9-10米"
        '
        '米ToolStripMenuItem6
        '
        Me.米ToolStripMenuItem6.Name = "米ToolStripMenuItem6"
        Me.米ToolStripMenuItem6.Size = New System.Drawing.Size(118, 22)
        Me.米ToolStripMenuItem6.Text = "10-11米"
        '
        '米ToolStripMenuItem7
        '
        Me.米ToolStripMenuItem7.Name = "米ToolStripMenuItem7"
        Me.米ToolStripMenuItem7.Size = New System.Drawing.Size(118, 22)
        Me.米ToolStripMenuItem7.Text = "11-12米"
        '
        '米ToolStripMenuItem8
        '
        Me.米ToolStripMenuItem8.Name = "米ToolStripMenuItem8"
        Me.米ToolStripMenuItem8.Size = New System.Drawing.Size(118, 22)
        Me.米ToolStripMenuItem8.Text = "12-13米"
        '
        '米ToolStripMenuItem9
        '
        Me.米ToolStripMenuItem9.Name = "米ToolStripMenuItem9"
        Me.米ToolStripMenuItem9.Size = New System.Drawing.Size(118, 22)
        Me.米ToolStripMenuItem9.Text = "13-14米"
        '
        '米以上ToolStripMenuItem
        '
        Me.米以上ToolStripMenuItem.Name = "米以上ToolStripMenuItem"
        Me.米以上ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.米以上ToolStripMenuItem.Text = "14米以上"
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.粮食ToolStripMenuItem, Me.蔬菜ToolStripMenuItem, Me.水果ToolStripMenuItem, Me.牲畜ToolStripMenuItem, Me.其它ToolStripMenuItem})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(95, 114)
        '
        '粮食ToolStripMenuItem
        '
        Me.粮食ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.小麦ToolStripMenuItem, Me.大米ToolStripMenuItem, Me.大豆ToolStripMenuItem, Me.玉米ToolStripMenuItem, Me.其他豆类ToolStripMenuItem})
        Me.粮食ToolStripMenuItem.Name = "粮食ToolStripMenuItem"
        Me.粮食ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.粮食ToolStripMenuItem.Text = "粮食"
        '
        '小麦ToolStripMenuItem
        '
        Me.小麦ToolStripMenuItem.Name = "小麦ToolStripMenuItem"
        Me.小麦ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.小麦ToolStripMenuItem.Text = "小麦"
        '
        '大米ToolStripMenuItem
        '
        Me.大米ToolStripMenuItem.Name = "大米ToolStripMenuItem"
        Me.大米ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.大米ToolStripMenuItem.Text = "大米"
        '
        '大豆ToolStripMenuItem
        '
        Me.大豆ToolStripMenuItem.Name = "大豆ToolStripMenuItem"
        Me.大豆ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.大豆ToolStripMenuItem.Text = "大豆"
        '
        '玉米ToolStripMenuItem
        '
        Me.玉米ToolStripMenuItem.Name = "玉米ToolStripMenuItem"
        Me.玉米ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.玉米ToolStripMenuItem.Text = "玉米"
        '
        '其他豆类ToolStripMenuItem
        '
        Me.其他豆类ToolStripMenuItem.Name = "其他豆类ToolStripMenuItem"
        Me.其他豆类ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.其他豆类ToolStripMenuItem.Text = "其他豆类"
        '
        '蔬菜ToolStripMenuItem
        '
        Me.蔬菜ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.白菜ToolStripMenuItem, Me.萝卜ToolStripMenuItem, Me.土豆ToolStripMenuItem, Me.无葱ToolStripMenuItem, Me.大葱ToolStripMenuItem, Me.大蒜ToolStripMenuItem, Me.豆角ToolStripMenuItem, Me.青椒ToolStripMenuItem, Me.黄瓜ToolStripMenuItem, Me.番茄ToolStripMenuItem})
        Me.蔬菜ToolStripMenuItem.Name = "蔬菜ToolStripMenuItem"
        Me.蔬菜ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.蔬菜ToolStripMenuItem.Text = "蔬菜"
        '
        '白菜ToolStripMenuItem
        '
        Me.白菜ToolStripMenuItem.Name = "白菜ToolStripMenuItem"
        Me.白菜ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.白菜ToolStripMenuItem.Text = "白菜"
        '
        '萝卜ToolStripMenuItem
        '
        Me.萝卜ToolStripMenuItem.Name = "萝卜ToolStripMenuItem"
        Me.萝卜ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.萝卜ToolStripMenuItem.Text = "萝卜"
        '
        '土豆ToolStripMenuItem
        '
        Me.土豆ToolStripMenuItem.Name = "土豆ToolStripMenuItem"
        Me.土豆ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.土豆ToolStripMenuItem.Text = "土豆"
        '
        '无葱ToolStripMenuItem
        '
        Me.无葱ToolStripMenuItem.Name = "无葱ToolStripMenuItem"
        Me.无葱ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.无葱ToolStripMenuItem.Text = "无葱"
        '
        '大葱ToolStripMenuItem
        '
        Me.大葱ToolStripMenuItem.Name = "大葱ToolStripMenuItem"
        Me.大葱ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.大葱ToolStripMenuItem.Text = "大葱"
        '
        '大蒜ToolStripMenuItem
        '
        Me.大蒜ToolStripMenuItem.Name = "大蒜ToolStripMenuItem"
        Me.大蒜ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.大蒜ToolStripMenuItem.Text = "大蒜"
        '
        '豆角ToolStripMenuItem
        '
        Me.豆角ToolStripMenuItem.Name = "豆角ToolStripMenuItem"
        Me.豆角ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.豆角ToolStripMenuItem.Text = "豆角"
        '
        '青椒ToolStripMenuItem
        '
        Me.青椒ToolStripMenuItem.Name = "青椒ToolStripMenuItem"
        Me.青椒ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.青椒ToolStripMenuItem.Text = "青椒"
        '
        '黄瓜ToolStripMenuItem
        '
        Me.黄瓜ToolStripMenuItem.Name = "黄瓜ToolStripMenuItem"
        Me.黄瓜ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.黄瓜ToolStripMenuItem.Text = "黄瓜"
        '
        '番茄ToolStripMenuItem
        '
        Me.番茄ToolStripMenuItem.Name = "番茄ToolStripMenuItem"
        Me.番茄ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.番茄ToolStripMenuItem.Text = "番茄"
        '
        '水果ToolStripMenuItem
        '
        Me.水果ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.桃ToolStripMenuItem, Me.梨ToolStripMenuItem, Me.苹果ToolStripMenuItem, Me.香蕉ToolStripMenuItem, Me.菠萝ToolStripMenuItem, Me.桔子ToolStripMenuItem, Me.甘蔗ToolStripMenuItem, Me.葡萄ToolStripMenuItem, Me.西瓜ToolStripMenuItem, Me.哈密瓜ToolStripMenuItem})
        Me.水果ToolStripMenuItem.Name = "水果ToolStripMenuItem"
        Me.水果ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.水果ToolStripMenuItem.Text = "水果"
        '
        '桃ToolStripMenuItem
        '
        Me.桃ToolStripMenuItem.Name = "桃ToolStripMenuItem"
        Me.桃ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.桃ToolStripMenuItem.Text = "桃"
        '
        '梨ToolStripMenuItem
        '
        Me.梨ToolStripMenuItem.Name = "梨ToolStripMenuItem"
        Me.梨ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.梨ToolStripMenuItem.Text = "梨"
        '
        '苹果ToolStripMenuItem
        '
        Me.苹果ToolStripMenuItem.Name = "苹果ToolStripMenuItem"
        Me.苹果ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.苹果ToolStripMenuItem.Text = "苹果"
        '
        '香蕉ToolStripMenuItem
        '
        Me.香蕉ToolStripMenuItem.Name = "香蕉ToolStripMenuItem"
        Me.香蕉ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.香蕉ToolStripMenuItem.Text = "香蕉"
        '
        '菠萝ToolStripMenuItem
        '
        Me.菠萝ToolStripMenuItem.Name = "菠萝ToolStripMenuItem"
        Me.菠萝ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.菠萝ToolStripMenuItem.Text = "菠萝"
        '
        '桔子ToolStripMenuItem
        '
        Me.桔子ToolStripMenuItem.Name = "桔子ToolStripMenuItem"
        Me.桔子ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.桔子ToolStripMenuItem.Text = "桔子"
        '
        '甘蔗ToolStripMenuItem
        '
        Me.甘蔗ToolStripMenuItem.Name = "甘蔗ToolStripMenuItem"
        Me.甘蔗ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.甘蔗ToolStripMenuItem.Text = "甘蔗"
        '
        '葡萄ToolStripMenuItem
        '
        Me.葡萄ToolStripMenuItem.Name = "葡萄ToolStripMenuItem"
        Me.葡萄ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.葡萄ToolStripMenuItem.Text = "葡萄"
        '
        '西瓜ToolStripMenuItem
        '
        Me.西瓜ToolStripMenuItem.Name = "西瓜ToolStripMenuItem"
        Me.西瓜ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.西瓜ToolStripMenuItem.Text = "西瓜"
        '
        '哈密瓜ToolStripMenuItem
        '
        Me.哈密瓜ToolStripMenuItem.Name = "哈密瓜ToolStripMenuItem"
        Me.哈密瓜ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.哈密瓜ToolStripMenuItem.Text = "哈密瓜"
        '
        '牲畜ToolStripMenuItem
        '
        Me.牲畜ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.牛ToolStripMenuItem, Me.羊ToolStripMenuItem, Me.猪ToolStripMenuItem, Me.马ToolStripMenuItem})
        Me.牲畜ToolStripMenuItem.Name = "牲畜ToolStripMenuItem"
        Me.牲畜ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.牲畜ToolStripMenuItem.Text = "牲畜"
        '
        '牛ToolStripMenuItem
        '
        Me.牛ToolStripMenuItem.Name = "牛ToolStripMenuItem"
        Me.牛ToolStripMenuItem.Size = New System.Drawing.Size(82, 22)
        Me.牛ToolStripMenuItem.Text = "牛"
        '
        '羊ToolStripMenuItem
        '
        Me.羊ToolStripMenuItem.Name = "羊ToolStripMenuItem"
        Me.羊ToolStripMenuItem.Size = New System.Drawing.Size(82, 22)
        Me.羊ToolStripMenuItem.Text = "羊"
        '
        '猪ToolStripMenuItem
        '
        Me.猪ToolStripMenuItem.Name = "猪ToolStripMenuItem"
        Me.猪ToolStripMenuItem.Size = New System.Drawing.Size(82, 22)
        Me.猪ToolStripMenuItem.Text = "猪"
        '
        '马ToolStripMenuItem
        '
        Me.马ToolStripMenuItem.Name = "马ToolStripMenuItem"
        Me.马ToolStripMenuItem.Size = New System.Drawing.Size(82, 22)
        Me.马ToolStripMenuItem.Text = "马"
        '
        '其它ToolStripMenuItem
        '
        Me.其它ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.煤炭ToolStripMenuItem, Me.焦炭ToolStripMenuItem, Me.玻璃ToolStripMenuItem, Me.铁粉ToolStripMenuItem, Me.硅铁ToolStripMenuItem, Me.电石ToolStripMenuItem, Me.油漆ToolStripMenuItem, Me.卷纸ToolStripMenuItem, Me.毛发ToolStripMenuItem})
        Me.其它ToolStripMenuItem.Name = "其它ToolStripMenuItem"
        Me.其它ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.其它ToolStripMenuItem.Text = "其它"
        '
        '煤炭ToolStripMenuItem
        '
        Me.煤炭ToolStripMenuItem.Name = "煤炭ToolStripMenuItem"
        Me.煤炭ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.煤炭ToolStripMenuItem.Text = "煤炭"
        '
        '焦炭ToolStripMenuItem
        '
        Me.焦炭ToolStripMenuItem.Name = "焦炭ToolStripMenuItem"
        Me.焦炭ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.焦炭ToolStripMenuItem.Text = "焦炭"
        '
        '玻璃ToolStripMenuItem
        '
        Me.玻璃ToolStripMenuItem.Name = "玻璃ToolStripMenuItem"
        Me.玻璃ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.玻璃ToolStripMenuItem.Text = "玻璃"
        '
        '铁粉ToolStripMenuItem
        '
        Me.铁粉ToolStripMenuItem.Name = "铁粉ToolStripMenuItem"
        Me.铁粉ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.铁粉ToolStripMenuItem.Text = "铁粉"
        '
        '硅铁ToolStripMenuItem
        '
        Me.硅铁ToolStripMenuItem.Name = "硅铁ToolStripMenuItem"
        Me.硅铁ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.硅铁ToolStripMenuItem.Text = "硅铁"
        '
        '电石ToolStripMenuItem
        '
        Me.电石ToolStripMenuItem.Name = "电石ToolStripMenuItem"
        Me.电石ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.电石ToolStripMenuItem.Text = "电石"
        '
        '油漆ToolStripMenuItem
        '
        Me.油漆ToolStripMenuItem.Name = "油漆ToolStripMenuItem"
        Me.油漆ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.油漆ToolStripMenuItem.Text = "油漆"
        '
        '卷纸ToolStripMenuItem
        '
        Me.卷纸ToolStripMenuItem.Name = "卷纸ToolStripMenuItem"
        Me.卷纸ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.卷纸ToolStripMenuItem.Text = "卷纸"
        '
        '毛发ToolStripMenuItem
        '
        Me.毛发ToolStripMenuItem.Name = "毛发ToolStripMenuItem"
        Me.毛发ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.毛发ToolStripMenuItem.Text = "毛发"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.原料ToolStripMenuItem, Me.饲料ToolStripMenuItem, Me.配件ToolStripMenuItem, Me.矿产ToolStripMenuItem, Me.仪器ToolStripMenuItem, Me.电器ToolStripMenuItem, Me.家具ToolStripMenuItem, Me.建材ToolStripMenuItem, Me.钢材ToolStripMenuItem, Me.木材ToolStripMenuItem, Me.铸件ToolStripMenuItem, Me.药材ToolStripMenuItem, Me.医药ToolStripMenuItem, Me.食品ToolStripMenuItem, Me.农产品ToolStripMenuItem, Me.畜产品ToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(107, 356)
        '
        '原料ToolStripMenuItem
        '
        Me.原料ToolStripMenuItem.Name = "原料ToolStripMenuItem"
        Me.原料ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.原料ToolStripMenuItem.Text = "原料"
        '
        '饲料ToolStripMenuItem
        '
        Me.饲料ToolStripMenuItem.Name = "饲料ToolStripMenuItem"
        Me.饲料ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.饲料ToolStripMenuItem.Text = "饲料"
        '
        '配件ToolStripMenuItem
        '
        Me.配件ToolStripMenuItem.Name = "配件ToolStripMenuItem"
        Me.配件ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.配件ToolStripMenuItem.Text = "配件"
        '
        '矿产ToolStripMenuItem
        '
        Me.矿产ToolStripMenuItem.Name = "矿产ToolStripMenuItem"
        Me.矿产ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.矿产ToolStripMenuItem.Text = "矿产"
        '
        '仪器ToolStripMenuItem
        '
        Me.仪器ToolStripMenuItem.Name = "仪器ToolStripMenuItem"
        Me.仪器ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.仪器ToolStripMenuItem.Text = "仪器"
        '
        '电器ToolStripMenuItem
        '
        Me.电器ToolStripMenuItem.Name = "电器ToolStripMenuItem"
        Me.电器ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.电器ToolStripMenuItem.Text = "电器"
        '
        '家具ToolStripMenuItem
        '
        Me.家具ToolStripMenuItem.Name = "家具ToolStripMenuItem"
        Me.家具ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.家具ToolStripMenuItem.Text = "家具"
        '
        '建材ToolStripMenuItem
        '
        Me.建材ToolStripMenuItem.Name = "建材ToolStripMenuItem"
        Me.建材ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.建材ToolStripMenuItem.Text = "建材"
        '
        '钢材ToolStripMenuItem
        '
        Me.钢材ToolStripMenuItem.Name = "钢材ToolStripMenuItem"
        Me.钢材ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.钢材ToolStripMenuItem.Text = "钢材"
        '
        '木材ToolStripMenuItem
        '
        Me.木材ToolStripMenuItem.Name = "木材ToolStripMenuItem"
        Me.木材ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.木材ToolStripMenuItem.Text = "木材"
        '
        '铸件ToolStripMenuItem
        '
        Me.铸件ToolStripMenuItem.Name = "铸件ToolStripMenuItem"
        Me.铸件ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.铸件ToolStripMenuItem.Text = "铸件"
        '
        '药材ToolStripMenuItem
        '
        Me.药材ToolStripMenuItem.Name = "药材ToolStripMenuItem"
        Me.药材ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.药材ToolStripMenuItem.Text = "药材"
        '
        '医药ToolStripMenuItem
        '
        Me.医药ToolStripMenuItem.Name = "医药ToolStripMenuItem"
        Me.医药ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.医药ToolStripMenuItem.Text = "医药"
        '
        '食品ToolStripMenuItem
        '
        Me.食品ToolStripMenuItem.Name = "食品ToolStripMenuItem"
        Me.食品ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.食品ToolStripMenuItem.Text = "食品"
        '
        '农产品ToolStripMenuItem
        '
        Me.农产品ToolStripMenuItem.Name = "农产品ToolStripMenuItem"
        Me.农产品ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.农产品ToolStripMenuItem.Text = "农产品"
        '
        '畜产品ToolStripMenuItem
        '
        Me.畜产品ToolStripMenuItem.Name = "畜产品ToolStripMenuItem"
        Me.畜产品ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.畜产品ToolStripMenuItem.Text = "畜产品"
        '
        'ContextMenuStrip6
        '
        Me.ContextMenuStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.有车速联系ToolStripMenuItem, Me.价格面议ToolStripMenuItem, Me.价高急走ToolStripMenuItem, Me.价格好商量ToolStripMenuItem, Me.求多部车ToolStripMenuItem, Me.车型不限ToolStripMenuItem, Me.吨位不限ToolStripMenuItem, Me.随车装ToolStripMenuItem, Me.马上装车ToolStripMenuItem, Me.今天订货明早装车ToolStripMenuItem, Me.晚上也可装车ToolStripMenuItem, Me.装车付一半运费货到付清ToolStripMenuItem, Me.货到就卸不压车ToolStripMenuItem})
        Me.ContextMenuStrip6.Name = "ContextMenuStrip6"
        Me.ContextMenuStrip6.Size = New System.Drawing.Size(215, 290)
        '
        '有车速联系ToolStripMenuItem
        '
        Me.有车速联系ToolStripMenuItem.Name = "有车速联系ToolStripMenuItem"
        Me.有车速联系ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.有车速联系ToolStripMenuItem.Text = "有车速联系"
        '
        '价格面议ToolStripMenuItem
        '
        Me.价格面议ToolStripMenuItem.Name = "价格面议ToolStripMenuItem"
        Me.价格面议ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.价格面议ToolStripMenuItem.Text = "价格面议"
        '
        '价高急走ToolStripMenuItem
        '
        Me.价高急走ToolStripMenuItem.Name = "价高急走ToolStripMenuItem"
        Me.价高急走ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.价高急走ToolStripMenuItem.Text = "价高急走"
        '
        '价格好商量ToolStripMenuItem
        '
        Me.价格好商量ToolStripMenuItem.Name = "价格好商量ToolStripMenuItem"
        Me.价格好商量ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.价格好商量ToolStripMenuItem.Text = "价格好商量"
        '
        '求多部车ToolStripMenuItem
        '
        Me.求多部车ToolStripMenuItem.Name = "求多部车ToolStripMenuItem"
        Me.求多部车ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.求多部车ToolStripMenuItem.Text = "求多部车"
        '
        '车型不限ToolStripMenuItem
        '
        Me.车型不限ToolStripMenuItem.Name = "车型不限ToolStripMenuItem"
        Me.车型不限ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.车型不限ToolStripMenuItem.Text = "车型不限"
        '
        '吨位不限ToolStripMenuItem
        '
        Me.吨位不限ToolStripMenuItem.Name = "吨位不限ToolStripMenuItem"
        Me.吨位不限ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.吨位不限ToolStripMenuItem.Text = "吨位不限"
        '
        '随车装ToolStripMenuItem
        '
        Me.随车装ToolStripMenuItem.Name = "随车装ToolStripMenuItem"
        Me.随车装ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.随车装ToolStripMenuItem.Text = "随车装"
        '
        '马上装车ToolStripMenuItem
        '
        Me.马上装车ToolStripMenuItem.Name = "马上装车ToolStripMenuItem"
        Me.马上装车ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.马上装车ToolStripMenuItem.Text = "马上装车"
        '
        '今天订货明早装车ToolStripMenuItem
        '
        Me.今天订货明早装车ToolStripMenuItem.Name = "今天订货明早装车ToolStripMenuItem"
        Me.今天订货明早装车ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.今天订货明早装车ToolStripMenuItem.Text = "今天订货，明早装车"
        '
        '晚上也可装车ToolStripMenuItem
        '
        Me.晚上也可装车ToolStripMenuItem.Name = "晚上也可装车ToolStripMenuItem"
        Me.晚上也可装车ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.晚上也可装车ToolStripMenuItem.Text = "晚上也可装车"
        '
        '装车付一半运费货到付清ToolStripMenuItem
        '
        Me.装车付一半运费货到付清ToolStripMenuItem.Name = "装车付一半运费货到付清ToolStripMenuItem"
        Me.装车付一半运费货到付清ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.装车付一半运费货到付清ToolStripMenuItem.Text = "装车付一半运费，货到付清"
        '
        '货到就卸不压车ToolStripMenuItem
        '
        Me.货到就卸不压车ToolStripMenuItem.Name = "货到就卸不压车ToolStripMenuItem"
        Me.货到就卸不压车ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.货到就卸不压车ToolStripMenuItem.Text = "货到就卸，不压车"
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button35.Location = New System.Drawing.Point(25, 336)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(60, 23)
        Me.Button35.TabIndex = 15
        Me.Button35.Text = "清空"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(23, 308)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 14)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "详细说明"
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button18.Location = New System.Drawing.Point(539, 381)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(31, 23)
        Me.Button18.TabIndex = 41
        Me.Button18.Text = ">"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.ContextMenuStrip = Me.ContextMenuStrip6
        Me.Button40.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button40.Location = New System.Drawing.Point(403, 437)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(95, 23)
        Me.Button40.TabIndex = 40
        Me.Button40.Text = "[家常用语]"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.ContextMenuStrip = Me.ContextMenuStrip5
        Me.Button39.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button39.Location = New System.Drawing.Point(322, 437)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(74, 23)
        Me.Button39.TabIndex = 43
        Me.Button39.Text = "[车型]"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.ContextMenuStrip = Me.ContextMenuStrip4
        Me.Button38.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button38.Location = New System.Drawing.Point(245, 437)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(74, 23)
        Me.Button38.TabIndex = 42
        Me.Button38.Text = "[车长]"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.ContextMenuStrip = Me.ContextMenuStrip3
        Me.Button37.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button37.Location = New System.Drawing.Point(168, 437)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(74, 23)
        Me.Button37.TabIndex = 39
        Me.Button37.Text = "[货物3]"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Button36.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button36.Location = New System.Drawing.Point(91, 437)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(74, 23)
        Me.Button36.TabIndex = 36
        Me.Button36.Text = "[货物2]"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Button34.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button34.Location = New System.Drawing.Point(14, 437)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(74, 23)
        Me.Button34.TabIndex = 35
        Me.Button34.Text = "[货物1]"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button41.Location = New System.Drawing.Point(504, 437)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(68, 23)
        Me.Button41.TabIndex = 38
        Me.Button41.Text = "<-退格"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button33.Location = New System.Drawing.Point(504, 408)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(68, 23)
        Me.Button33.TabIndex = 37
        Me.Button33.Text = "空格"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button17.Location = New System.Drawing.Point(504, 381)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(31, 23)
        Me.Button17.TabIndex = 44
        Me.Button17.Text = "/"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button32.Location = New System.Drawing.Point(469, 408)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(31, 23)
        Me.Button32.TabIndex = 51
        Me.Button32.Text = "元"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button16.Location = New System.Drawing.Point(469, 381)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(31, 23)
        Me.Button16.TabIndex = 50
        Me.Button16.Text = "-"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button31.Location = New System.Drawing.Point(434, 408)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(31, 23)
        Me.Button31.TabIndex = 53
        Me.Button31.Text = "米"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button15.Location = New System.Drawing.Point(434, 381)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(31, 23)
        Me.Button15.TabIndex = 52
        Me.Button15.Text = ";"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button30.Location = New System.Drawing.Point(399, 408)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(31, 23)
        Me.Button30.TabIndex = 49
        Me.Button30.Text = "吨"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button14.Location = New System.Drawing.Point(399, 381)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(31, 23)
        Me.Button14.TabIndex = 46
        Me.Button14.Text = ","
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button29.Location = New System.Drawing.Point(364, 408)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(31, 23)
        Me.Button29.TabIndex = 45
        Me.Button29.Text = "车"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button13.Location = New System.Drawing.Point(364, 381)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(31, 23)
        Me.Button13.TabIndex = 48
        Me.Button13.Text = "."
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button28.Location = New System.Drawing.Point(329, 408)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(31, 23)
        Me.Button28.TabIndex = 47
        Me.Button28.Text = "货"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button12.Location = New System.Drawing.Point(329, 381)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(31, 23)
        Me.Button12.TabIndex = 22
        Me.Button12.Text = "9"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button27.Location = New System.Drawing.Point(294, 408)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(31, 23)
        Me.Button27.TabIndex = 21
        Me.Button27.Text = "去"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button11.Location = New System.Drawing.Point(294, 381)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(31, 23)
        Me.Button11.TabIndex = 24
        Me.Button11.Text = "8"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button26.Location = New System.Drawing.Point(259, 408)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(31, 23)
        Me.Button26.TabIndex = 23
        Me.Button26.Text = "回"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button10.Location = New System.Drawing.Point(259, 381)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(31, 23)
        Me.Button10.TabIndex = 20
        Me.Button10.Text = "7"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button25.Location = New System.Drawing.Point(224, 408)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(31, 23)
        Me.Button25.TabIndex = 17
        Me.Button25.Text = "到"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button9.Location = New System.Drawing.Point(224, 381)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(31, 23)
        Me.Button9.TabIndex = 16
        Me.Button9.Text = "6"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button24.Location = New System.Drawing.Point(189, 408)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(31, 23)
        Me.Button24.TabIndex = 19
        Me.Button24.Text = "发"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button8.Location = New System.Drawing.Point(189, 381)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(31, 23)
        Me.Button8.TabIndex = 18
        Me.Button8.Text = "5"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button23.Location = New System.Drawing.Point(154, 408)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(31, 23)
        Me.Button23.TabIndex = 25
        Me.Button23.Text = "有"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button7.Location = New System.Drawing.Point(154, 381)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(31, 23)
        Me.Button7.TabIndex = 32
        Me.Button7.Text = "4"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button22.Location = New System.Drawing.Point(119, 408)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(31, 23)
        Me.Button22.TabIndex = 31
        Me.Button22.Text = "求"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button6.Location = New System.Drawing.Point(119, 381)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(31, 23)
        Me.Button6.TabIndex = 34
        Me.Button6.Text = "3"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button21.Location = New System.Drawing.Point(84, 408)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(31, 23)
        Me.Button21.TabIndex = 33
        Me.Button21.Text = "要"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.Location = New System.Drawing.Point(84, 381)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(31, 23)
        Me.Button5.TabIndex = 30
        Me.Button5.Text = "2"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button20.Location = New System.Drawing.Point(49, 408)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(31, 23)
        Me.Button20.TabIndex = 27
        Me.Button20.Text = "需"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Location = New System.Drawing.Point(49, 381)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(31, 23)
        Me.Button4.TabIndex = 26
        Me.Button4.Text = "1"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button19.Location = New System.Drawing.Point(14, 408)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(31, 23)
        Me.Button19.TabIndex = 29
        Me.Button19.Text = "急"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.Location = New System.Drawing.Point(14, 381)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(31, 23)
        Me.Button3.TabIndex = 28
        Me.Button3.Text = "0"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GoodsAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(589, 537)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GoodsAdd"
        Me.Padding = New System.Windows.Forms.Padding(15)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "货源信息"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip5.ResumeLayout(False)
        Me.ContextMenuStrip4.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
