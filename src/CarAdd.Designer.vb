<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CarAdd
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 轻货ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 重货ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 抛货ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 零担ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 设备ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 事故车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 粮食ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 小麦ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 大米ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 大豆ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 玉米ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 其他豆类ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 蔬菜ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 水果ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 牲畜ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 其它ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents 牛ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 羊ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 猪ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 马ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 煤炭ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 焦炭ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 玻璃ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 铁粉ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 硅铁ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 电石ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 油漆ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 卷纸ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 毛发ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents ContextMenuStrip6 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 价格面议ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 价格好商量ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 随时发车ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 下雨也能装ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 晚上也能装ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 有货速联系ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
