<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form1 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Num7 = New System.Windows.Forms.Label()
        Me.Num6 = New System.Windows.Forms.Label()
        Me.Num5 = New System.Windows.Forms.Label()
        Me.Num4 = New System.Windows.Forms.Label()
        Me.Num3 = New System.Windows.Forms.Label()
        Me.Num2 = New System.Windows.Forms.Label()
        Me.Num1 = New System.Windows.Forms.Label()
        Me.Num14 = New System.Windows.Forms.Label()
        Me.Num13 = New System.Windows.Forms.Label()
        Me.Num12 = New System.Windows.Forms.Label()
        Me.Num11 = New System.Windows.Forms.Label()
        Me.Num10 = New System.Windows.Forms.Label()
        Me.Num9 = New System.Windows.Forms.Label()
        Me.Num8 = New System.Windows.Forms.Label()
        Me.Num28 = New System.Windows.Forms.Label()
        Me.Num27 = New System.Windows.Forms.Label()
        Me.Num26 = New System.Windows.Forms.Label()
        Me.Num25 = New System.Windows.Forms.Label()
        Me.Num24 = New System.Windows.Forms.Label()
        Me.Num23 = New System.Windows.Forms.Label()
        Me.Num22 = New System.Windows.Forms.Label()
        Me.Num35 = New System.Windows.Forms.Label()
        Me.Num34 = New System.Windows.Forms.Label()
        Me.Num33 = New System.Windows.Forms.Label()
        Me.Num32 = New System.Windows.Forms.Label()
        Me.Num31 = New System.Windows.Forms.Label()
        Me.Num30 = New System.Windows.Forms.Label()
        Me.Num29 = New System.Windows.Forms.Label()
        Me.Num21 = New System.Windows.Forms.Label()
        Me.Num20 = New System.Windows.Forms.Label()
        Me.Num19 = New System.Windows.Forms.Label()
        Me.Num18 = New System.Windows.Forms.Label()
        Me.Num17 = New System.Windows.Forms.Label()
        Me.Num16 = New System.Windows.Forms.Label()
        Me.Num15 = New System.Windows.Forms.Label()
        Me.Dot14 = New System.Windows.Forms.Label()
        Me.Dot13 = New System.Windows.Forms.Label()
        Me.Dot12 = New System.Windows.Forms.Label()
        Me.Dot11 = New System.Windows.Forms.Label()
        Me.Dot10 = New System.Windows.Forms.Label()
        Me.Dot9 = New System.Windows.Forms.Label()
        Me.Dot8 = New System.Windows.Forms.Label()
        Me.Dot28 = New System.Windows.Forms.Label()
        Me.Dot27 = New System.Windows.Forms.Label()
        Me.Dot26 = New System.Windows.Forms.Label()
        Me.Dot25 = New System.Windows.Forms.Label()
        Me.Dot24 = New System.Windows.Forms.Label()
        Me.Dot23 = New System.Windows.Forms.Label()
        Me.Dot22 = New System.Windows.Forms.Label()
        Me.Dot35 = New System.Windows.Forms.Label()
        Me.Dot34 = New System.Windows.Forms.Label()
        Me.Dot33 = New System.Windows.Forms.Label()
        Me.Dot32 = New System.Windows.Forms.Label()
        Me.Dot31 = New System.Windows.Forms.Label()
        Me.Dot30 = New System.Windows.Forms.Label()
        Me.Dot29 = New System.Windows.Forms.Label()
        Me.Dot7 = New System.Windows.Forms.Label()
        Me.Dot6 = New System.Windows.Forms.Label()
        Me.Dot5 = New System.Windows.Forms.Label()
        Me.Dot4 = New System.Windows.Forms.Label()
        Me.Dot3 = New System.Windows.Forms.Label()
        Me.Dot2 = New System.Windows.Forms.Label()
        Me.Dot1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(26, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "乐器："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(217, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "曲调："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(284, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "音量："
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.LightGray
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox1.IntegralHeight = False
        Me.ComboBox1.ItemHeight = 12
        Me.ComboBox1.Items.AddRange(New Object() {"F1|钢琴", "F2|色彩打击乐器", "F3|风琴", "F4|吉他", "F5|贝司", "F6|弦乐", "F7|合奏/合唱", "F8|铜管", "F9|簧管", "F10|笛", "F11|合成主音", "F12|合成音色", "-|合成效果", "=|民间乐器", "[|打击乐器", "]|声音效果"})
        Me.ComboBox1.Location = New System.Drawing.Point(81, 29)
        Me.ComboBox1.MaxDropDownItems = 12
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(120, 20)
        Me.ComboBox1.TabIndex = 9
        Me.ComboBox1.TabStop = False
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.LightGray
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"A", "#A（bB）", "B（bC）", "C", "#C（bD）", "D", "#D（bE）", "E（bF）", "F", "#F（bG）", "G", "#G（bA）"})
        Me.ComboBox2.Location = New System.Drawing.Point(275, 29)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(76, 20)
        Me.ComboBox2.TabIndex = 0
        Me.ComboBox2.TabStop = False
        '
        'HScrollBar1
        '
        Me.HScrollBar1.LargeChange = 1
        Me.HScrollBar1.Location = New System.Drawing.Point(339, 71)
        Me.HScrollBar1.Maximum = 127
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(96, 18)
        Me.HScrollBar1.TabIndex = 5
        Me.HScrollBar1.Value = 100
        '
        'HScrollBar2
        '
        Me.HScrollBar2.LargeChange = 1
        Me.HScrollBar2.Location = New System.Drawing.Point(463, 29)
        Me.HScrollBar2.Maximum = 10
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(102, 18)
        Me.HScrollBar2.TabIndex = 6
        Me.HScrollBar2.Value = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(363, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "窗体透明度："
        '
        'Button1
        '
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Font = New System.Drawing.Font("宋体", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(524, 69)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(41, 24)
        Me.Button1.TabIndex = 8
        Me.Button1.TabStop = False
        Me.Button1.Text = "?"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Num7
        '
        Me.Num7.AutoSize = True
        Me.Num7.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num7.Location = New System.Drawing.Point(491, 517)
        Me.Num7.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num7.Name = "Num7"
        Me.Num7.Size = New System.Drawing.Size(51, 54)
        Me.Num7.TabIndex = 14
        Me.Num7.Text = "7"
        '
        'Num6
        '
        Me.Num6.AutoSize = True
        Me.Num6.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num6.Location = New System.Drawing.Point(420, 517)
        Me.Num6.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num6.Name = "Num6"
        Me.Num6.Size = New System.Drawing.Size(51, 54)
        Me.Num6.TabIndex = 14
        Me.Num6.Text = "6"
        '
        'Num5
        '
        Me.Num5.AutoSize = True
        Me.Num5.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num5.Location = New System.Drawing.Point(349, 517)
        Me.Num5.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num5.Name = "Num5"
        Me.Num5.Size = New System.Drawing.Size(51, 54)
        Me.Num5.TabIndex = 14
        Me.Num5.Text = "5"
        '
        'Num4
        '
        Me.Num4.AutoSize = True
        Me.Num4.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num4.Location = New System.Drawing.Point(278, 517)
        Me.Num4.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num4.Name = "Num4"
        Me.Num4.Size = New System.Drawing.Size(51, 54)
        Me.Num4.TabIndex = 14
        Me.Num4.Text = "4"
        '
        'Num3
        '
        Me.Num3.AutoSize = True
        Me.Num3.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num3.Location = New System.Drawing.Point(207, 517)
        Me.Num3.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num3.Name = "Num3"
        Me.Num3.Size = New System.Drawing.Size(51, 54)
        Me.Num3.TabIndex = 14
        Me.Num3.Text = "3"
        '
        'Num2
        '
        Me.Num2.AutoSize = True
        Me.Num2.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num2.Location = New System.Drawing.Point(136, 517)
        Me.Num2.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num2.Name = "Num2"
        Me.Num2.Size = New System.Drawing.Size(51, 54)
        Me.Num2.TabIndex = 14
        Me.Num2.Text = "2"
        '
        'Num1
        '
        Me.Num1.AutoSize = True
        Me.Num1.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num1.Location = New System.Drawing.Point(65, 517)
        Me.Num1.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num1.Name = "Num1"
        Me.Num1.Size = New System.Drawing.Size(51, 54)
        Me.Num1.TabIndex = 14
        Me.Num1.Text = "1"
        '
        'Num14
        '
        Me.Num14.AutoSize = True
        Me.Num14.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num14.Location = New System.Drawing.Point(491, 416)
        Me.Num14.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num14.Name = "Num14"
        Me.Num14.Size = New System.Drawing.Size(51, 54)
        Me.Num14.TabIndex = 14
        Me.Num14.Text = "7"
        '
        'Num13
        '
        Me.Num13.AutoSize = True
        Me.Num13.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num13.Location = New System.Drawing.Point(420, 416)
        Me.Num13.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num13.Name = "Num13"
        Me.Num13.Size = New System.Drawing.Size(51, 54)
        Me.Num13.TabIndex = 14
        Me.Num13.Text = "6"
        '
        'Num12
        '
        Me.Num12.AutoSize = True
        Me.Num12.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num12.Location = New System.Drawing.Point(349, 416)
        Me.Num12.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num12.Name = "Num12"
        Me.Num12.Size = New System.Drawing.Size(51, 54)
        Me.Num12.TabIndex = 14
        Me.Num12.Text = "5"
        '
        'Num11
        '
        Me.Num11.AutoSize = True
        Me.Num11.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num11.Location = New System.Drawing.Point(278, 416)
        Me.Num11.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num11.Name = "Num11"
        Me.Num11.Size = New System.Drawing.Size(51, 54)
        Me.Num11.TabIndex = 14
        Me.Num11.Text = "4"
        '
        'Num10
        '
        Me.Num10.AutoSize = True
        Me.Num10.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num10.Location = New System.Drawing.Point(207, 416)
        Me.Num10.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num10.Name = "Num10"
        Me.Num10.Size = New System.Drawing.Size(51, 54)
        Me.Num10.TabIndex = 14
        Me.Num10.Text = "3"
        '
        'Num9
        '
        Me.Num9.AutoSize = True
        Me.Num9.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num9.Location = New System.Drawing.Point(136, 416)
        Me.Num9.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num9.Name = "Num9"
        Me.Num9.Size = New System.Drawing.Size(51, 54)
        Me.Num9.TabIndex = 14
        Me.Num9.Text = "2"
        '
        'Num8
        '
        Me.Num8.AutoSize = True
        Me.Num8.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num8.Location = New System.Drawing.Point(65, 416)
        Me.Num8.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num8.Name = "Num8"
        Me.Num8.Size = New System.Drawing.Size(51, 54)
        Me.Num8.TabIndex = 14
        Me.Num8.Text = "1"
        '
        'Num28
        '
        Me.Num28.AutoSize = True
        Me.Num28.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num28.Location = New System.Drawing.Point(491, 263)
        Me.Num28.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num28.Name = "Num28"
        Me.Num28.Size = New System.Drawing.Size(51, 54)
        Me.Num28.TabIndex = 14
        Me.Num28.Text = "7"
        '
        'Num27
        '
        Me.Num27.AutoSize = True
        Me.Num27.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num27.Location = New System.Drawing.Point(420, 263)
        Me.Num27.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num27.Name = "Num27"
        Me.Num27.Size = New System.Drawing.Size(51, 54)
        Me.Num27.TabIndex = 14
        Me.Num27.Text = "6"
        '
        'Num26
        '
        Me.Num26.AutoSize = True
        Me.Num26.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num26.Location = New System.Drawing.Point(349, 263)
        Me.Num26.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num26.Name = "Num26"
        Me.Num26.Size = New System.Drawing.Size(51, 54)
        Me.Num26.TabIndex = 14
        Me.Num26.Text = "5"
        '
        'Num25
        '
        Me.Num25.AutoSize = True
        Me.Num25.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num25.Location = New System.Drawing.Point(278, 263)
        Me.Num25.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num25.Name = "Num25"
        Me.Num25.Size = New System.Drawing.Size(51, 54)
        Me.Num25.TabIndex = 14
        Me.Num25.Text = "4"
        '
        'Num24
        '
        Me.Num24.AutoSize = True
        Me.Num24.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num24.Location = New System.Drawing.Point(207, 263)
        Me.Num24.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num24.Name = "Num24"
        Me.Num24.Size = New System.Drawing.Size(51, 54)
        Me.Num24.TabIndex = 14
        Me.Num24.Text = "3"
        '
        'Num23
        '
        Me.Num23.AutoSize = True
        Me.Num23.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num23.Location = New System.Drawing.Point(136, 263)
        Me.Num23.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num23.Name = "Num23"
        Me.Num23.Size = New System.Drawing.Size(51, 54)
        Me.Num23.TabIndex = 14
        Me.Num23.Text = "2"
        '
        'Num22
        '
        Me.Num22.AutoSize = True
        Me.Num22.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num22.Location = New System.Drawing.Point(65, 263)
        Me.Num22.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num22.Name = "Num22"
        Me.Num22.Size = New System.Drawing.Size(51, 54)
        Me.Num22.TabIndex = 14
        Me.Num22.Text = "1"
        '
        'Num35
        '
        Me.Num35.AutoSize = True
        Me.Num35.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num35.Location = New System.Drawing.Point(491, 164)
        Me.Num35.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num35.Name = "Num35"
        Me.Num35.Size = New System.Drawing.Size(51, 54)
        Me.Num35.TabIndex = 14
        Me.Num35.Text = "7"
        '
        'Num34
        '
        Me.Num34.AutoSize = True
        Me.Num34.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num34.Location = New System.Drawing.Point(420, 164)
        Me.Num34.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num34.Name = "Num34"
        Me.Num34.Size = New System.Drawing.Size(51, 54)
        Me.Num34.TabIndex = 14
        Me.Num34.Text = "6"
        '
        'Num33
        '
        Me.Num33.AutoSize = True
        Me.Num33.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num33.Location = New System.Drawing.Point(349, 164)
        Me.Num33.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num33.Name = "Num33"
        Me.Num33.Size = New System.Drawing.Size(51, 54)
        Me.Num33.TabIndex = 14
        Me.Num33.Text = "5"
        '
        'Num32
        '
        Me.Num32.AutoSize = True
        Me.Num32.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num32.Location = New System.Drawing.Point(278, 164)
        Me.Num32.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num32.Name = "Num32"
        Me.Num32.Size = New System.Drawing.Size(51, 54)
        Me.Num32.TabIndex = 14
        Me.Num32.Text = "4"
        '
        'Num31
        '
        Me.Num31.AutoSize = True
        Me.Num31.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num31.Location = New System.Drawing.Point(207, 164)
        Me.Num31.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num31.Name = "Num31"
        Me.Num31.Size = New System.Drawing.Size(51, 54)
        Me.Num31.TabIndex = 14
        Me.Num31.Text = "3"
        '
        'Num30
        '
        Me.Num30.AutoSize = True
        Me.Num30.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num30.Location = New System.Drawing.Point(136, 164)
        Me.Num30.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num30.Name = "Num30"
        Me.Num30.Size = New System.Drawing.Size(51, 54)
        Me.Num30.TabIndex = 14
        Me.Num30.Text = "2"
        '
        'Num29
        '
        Me.Num29.AutoSize = True
        Me.Num29.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num29.Location = New System.Drawing.Point(65, 164)
        Me.Num29.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num29.Name = "Num29"
        Me.Num29.Size = New System.Drawing.Size(51, 54)
        Me.Num29.TabIndex = 14
        Me.Num29.Text = "1"
        '
        'Num21
        '
        Me.Num21.AutoSize = True
        Me.Num21.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num21.Location = New System.Drawing.Point(491, 340)
        Me.Num21.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num21.Name = "Num21"
        Me.Num21.Size = New System.Drawing.Size(51, 54)
        Me.Num21.TabIndex = 14
        Me.Num21.Text = "7"
        '
        'Num20
        '
        Me.Num20.AutoSize = True
        Me.Num20.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num20.Location = New System.Drawing.Point(420, 340)
        Me.Num20.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num20.Name = "Num20"
        Me.Num20.Size = New System.Drawing.Size(51, 54)
        Me.Num20.TabIndex = 14
        Me.Num20.Text = "6"
        '
        'Num19
        '
        Me.Num19.AutoSize = True
        Me.Num19.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num19.Location = New System.Drawing.Point(349, 340)
        Me.Num19.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num19.Name = "Num19"
        Me.Num19.Size = New System.Drawing.Size(51, 54)
        Me.Num19.TabIndex = 14
        Me.Num19.Text = "5"
        '
        'Num18
        '
        Me.Num18.AutoSize = True
        Me.Num18.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num18.Location = New System.Drawing.Point(278, 340)
        Me.Num18.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num18.Name = "Num18"
        Me.Num18.Size = New System.Drawing.Size(51, 54)
        Me.Num18.TabIndex = 14
        Me.Num18.Text = "4"
        '
        'Num17
        '
        Me.Num17.AutoSize = True
        Me.Num17.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num17.Location = New System.Drawing.Point(207, 340)
        Me.Num17.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num17.Name = "Num17"
        Me.Num17.Size = New System.Drawing.Size(51, 54)
        Me.Num17.TabIndex = 14
        Me.Num17.Text = "3"
        '
        'Num16
        '
        Me.Num16.AutoSize = True
        Me.Num16.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num16.Location = New System.Drawing.Point(136, 340)
        Me.Num16.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num16.Name = "Num16"
        Me.Num16.Size = New System.Drawing.Size(51, 54)
        Me.Num16.TabIndex = 14
        Me.Num16.Text = "2"
        '
        'Num15
        '
        Me.Num15.AutoSize = True
        Me.Num15.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Num15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Num15.Location = New System.Drawing.Point(65, 340)
        Me.Num15.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Num15.Name = "Num15"
        Me.Num15.Size = New System.Drawing.Size(51, 54)
        Me.Num15.TabIndex = 14
        Me.Num15.Text = "1"
        '
        'Dot14
        '
        Me.Dot14.AutoSize = True
        Me.Dot14.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot14.Location = New System.Drawing.Point(498, 442)
        Me.Dot14.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot14.Name = "Dot14"
        Me.Dot14.Size = New System.Drawing.Size(51, 54)
        Me.Dot14.TabIndex = 14
        Me.Dot14.Text = "."
        '
        'Dot13
        '
        Me.Dot13.AutoSize = True
        Me.Dot13.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot13.Location = New System.Drawing.Point(427, 442)
        Me.Dot13.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot13.Name = "Dot13"
        Me.Dot13.Size = New System.Drawing.Size(51, 54)
        Me.Dot13.TabIndex = 14
        Me.Dot13.Text = "."
        '
        'Dot12
        '
        Me.Dot12.AutoSize = True
        Me.Dot12.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot12.Location = New System.Drawing.Point(356, 442)
        Me.Dot12.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot12.Name = "Dot12"
        Me.Dot12.Size = New System.Drawing.Size(51, 54)
        Me.Dot12.TabIndex = 14
        Me.Dot12.Text = "."
        '
        'Dot11
        '
        Me.Dot11.AutoSize = True
        Me.Dot11.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot11.Location = New System.Drawing.Point(285, 442)
        Me.Dot11.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot11.Name = "Dot11"
        Me.Dot11.Size = New System.Drawing.Size(51, 54)
        Me.Dot11.TabIndex = 14
        Me.Dot11.Text = "."
        '
        'Dot10
        '
        Me.Dot10.AutoSize = True
        Me.Dot10.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot10.Location = New System.Drawing.Point(214, 442)
        Me.Dot10.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot10.Name = "Dot10"
        Me.Dot10.Size = New System.Drawing.Size(51, 54)
        Me.Dot10.TabIndex = 14
        Me.Dot10.Text = "."
        '
        'Dot9
        '
        Me.Dot9.AutoSize = True
        Me.Dot9.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot9.Location = New System.Drawing.Point(143, 442)
        Me.Dot9.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot9.Name = "Dot9"
        Me.Dot9.Size = New System.Drawing.Size(51, 54)
        Me.Dot9.TabIndex = 14
        Me.Dot9.Text = "."
        '
        'Dot8
        '
        Me.Dot8.AutoSize = True
        Me.Dot8.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot8.Location = New System.Drawing.Point(72, 442)
        Me.Dot8.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot8.Name = "Dot8"
        Me.Dot8.Size = New System.Drawing.Size(51, 54)
        Me.Dot8.TabIndex = 14
        Me.Dot8.Text = "."
        '
        'Dot28
        '
        Me.Dot28.AutoSize = True
        Me.Dot28.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot28.Location = New System.Drawing.Point(498, 206)
        Me.Dot28.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot28.Name = "Dot28"
        Me.Dot28.Size = New System.Drawing.Size(51, 54)
        Me.Dot28.TabIndex = 14
        Me.Dot28.Text = "."
        '
        'Dot27
        '
        Me.Dot27.AutoSize = True
        Me.Dot27.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot27.Location = New System.Drawing.Point(427, 206)
        Me.Dot27.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot27.Name = "Dot27"
        Me.Dot27.Size = New System.Drawing.Size(51, 54)
        Me.Dot27.TabIndex = 14
        Me.Dot27.Text = "."
        '
        'Dot26
        '
        Me.Dot26.AutoSize = True
        Me.Dot26.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot26.Location = New System.Drawing.Point(356, 206)
        Me.Dot26.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot26.Name = "Dot26"
        Me.Dot26.Size = New System.Drawing.Size(51, 54)
        Me.Dot26.TabIndex = 14
        Me.Dot26.Text = "."
        '
        'Dot25
        '
        Me.Dot25.AutoSize = True
        Me.Dot25.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot25.Location = New System.Drawing.Point(285, 206)
        Me.Dot25.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot25.Name = "Dot25"
        Me.Dot25.Size = New System.Drawing.Size(51, 54)
        Me.Dot25.TabIndex = 14
        Me.Dot25.Text = "."
        '
        'Dot24
        '
        Me.Dot24.AutoSize = True
        Me.Dot24.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot24.Location = New System.Drawing.Point(214, 206)
        Me.Dot24.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot24.Name = "Dot24"
        Me.Dot24.Size = New System.Drawing.Size(51, 54)
        Me.Dot24.TabIndex = 14
        Me.Dot24.Text = "."
        '
        'Dot23
        '
        Me.Dot23.AutoSize = True
        Me.Dot23.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot23.Location = New System.Drawing.Point(143, 206)
        Me.Dot23.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot23.Name = "Dot23"
        Me.Dot23.Size = New System.Drawing.Size(51, 54)
        Me.Dot23.TabIndex = 14
        Me.Dot23.Text = "."
        '
        'Dot22
        '
        Me.Dot22.AutoSize = True
        Me.Dot22.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot22.Location = New System.Drawing.Point(72, 206)
        Me.Dot22.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot22.Name = "Dot22"
        Me.Dot22.Size = New System.Drawing.Size(51, 54)
        Me.Dot22.TabIndex = 14
        Me.Dot22.Text = "."
        '
        'Dot35
        '
        Me.Dot35.AutoSize = True
        Me.Dot35.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot35.Location = New System.Drawing.Point(491, 108)
        Me.Dot35.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot35.Name = "Dot35"
        Me.Dot35.Size = New System.Drawing.Size(51, 54)
        Me.Dot35.TabIndex = 14
        Me.Dot35.Text = ":"
        '
        'Dot34
        '
        Me.Dot34.AutoSize = True
        Me.Dot34.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot34.Location = New System.Drawing.Point(420, 108)
        Me.Dot34.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot34.Name = "Dot34"
        Me.Dot34.Size = New System.Drawing.Size(51, 54)
        Me.Dot34.TabIndex = 14
        Me.Dot34.Text = ":"
        '
        'Dot33
        '
        Me.Dot33.AutoSize = True
        Me.Dot33.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot33.Location = New System.Drawing.Point(349, 108)
        Me.Dot33.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot33.Name = "Dot33"
        Me.Dot33.Size = New System.Drawing.Size(51, 54)
        Me.Dot33.TabIndex = 14
        Me.Dot33.Text = ":"
        '
        'Dot32
        '
        Me.Dot32.AutoSize = True
        Me.Dot32.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot32.Location = New System.Drawing.Point(278, 108)
        Me.Dot32.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot32.Name = "Dot32"
        Me.Dot32.Size = New System.Drawing.Size(51, 54)
        Me.Dot32.TabIndex = 14
        Me.Dot32.Text = ":"
        '
        'Dot31
        '
        Me.Dot31.AutoSize = True
        Me.Dot31.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot31.Location = New System.Drawing.Point(207, 108)
        Me.Dot31.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot31.Name = "Dot31"
        Me.Dot31.Size = New System.Drawing.Size(51, 54)
        Me.Dot31.TabIndex = 14
        Me.Dot31.Text = ":"
        '
        'Dot30
        '
        Me.Dot30.AutoSize = True
        Me.Dot30.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot30.Location = New System.Drawing.Point(136, 108)
        Me.Dot30.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot30.Name = "Dot30"
        Me.Dot30.Size = New System.Drawing.Size(51, 54)
        Me.Dot30.TabIndex = 14
        Me.Dot30.Text = ":"
        '
        'Dot29
        '
        Me.Dot29.AutoSize = True
        Me.Dot29.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot29.Location = New System.Drawing.Point(65, 108)
        Me.Dot29.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot29.Name = "Dot29"
        Me.Dot29.Size = New System.Drawing.Size(51, 54)
        Me.Dot29.TabIndex = 14
        Me.Dot29.Text = ":"
        '
        'Dot7
        '
        Me.Dot7.AutoSize = True
        Me.Dot7.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot7.Location = New System.Drawing.Point(491, 562)
        Me.Dot7.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot7.Name = "Dot7"
        Me.Dot7.Size = New System.Drawing.Size(51, 54)
        Me.Dot7.TabIndex = 14
        Me.Dot7.Text = ":"
        '
        'Dot6
        '
        Me.Dot6.AutoSize = True
        Me.Dot6.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot6.Location = New System.Drawing.Point(420, 562)
        Me.Dot6.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot6.Name = "Dot6"
        Me.Dot6.Size = New System.Drawing.Size(51, 54)
        Me.Dot6.TabIndex = 14
        Me.Dot6.Text = ":"
        '
        'Dot5
        '
        Me.Dot5.AutoSize = True
        Me.Dot5.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot5.Location = New System.Drawing.Point(349, 562)
        Me.Dot5.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot5.Name = "Dot5"
        Me.Dot5.Size = New System.Drawing.Size(51, 54)
        Me.Dot5.TabIndex = 14
        Me.Dot5.Text = ":"
        '
        'Dot4
        '
        Me.Dot4.AutoSize = True
        Me.Dot4.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot4.Location = New System.Drawing.Point(278, 562)
        Me.Dot4.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot4.Name = "Dot4"
        Me.Dot4.Size = New System.Drawing.Size(51, 54)
        Me.Dot4.TabIndex = 14
        Me.Dot4.Text = ":"
        '
        'Dot3
        '
        Me.Dot3.AutoSize = True
        Me.Dot3.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot3.Location = New System.Drawing.Point(207, 562)
        Me.Dot3.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot3.Name = "Dot3"
        Me.Dot3.Size = New System.Drawing.Size(51, 54)
        Me.Dot3.TabIndex = 14
        Me.Dot3.Text = ":"
        '
        'Dot2
        '
        Me.Dot2.AutoSize = True
        Me.Dot2.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot2.Location = New System.Drawing.Point(136, 562)
        Me.Dot2.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot2.Name = "Dot2"
        Me.Dot2.Size = New System.Drawing.Size(51, 54)
        Me.Dot2.TabIndex = 14
        Me.Dot2.Text = ":"
        '
        'Dot1
        '
        Me.Dot1.AutoSize = True
        Me.Dot1.Font = New System.Drawing.Font("黑体", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Dot1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dot1.Location = New System.Drawing.Point(65, 562)
        Me.Dot1.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Dot1.Name = "Dot1"
        Me.Dot1.Size = New System.Drawing.Size(51, 54)
        Me.Dot1.TabIndex = 14
        Me.Dot1.Text = ":"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(450, 69)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(68, 24)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Beep模式"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.LightGray
        Me.ComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox3.IntegralHeight = False
        Me.ComboBox3.ItemHeight = 12
        Me.ComboBox3.Location = New System.Drawing.Point(81, 69)
        Me.ComboBox3.MaxDropDownItems = 12
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(188, 20)
        Me.ComboBox3.TabIndex = 16
        Me.ComboBox3.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("宋体", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGray
        Me.Label5.Location = New System.Drawing.Point(26, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 15)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "种类："
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(596, 640)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Dot29)
        Me.Controls.Add(Me.Num29)
        Me.Controls.Add(Me.Num22)
        Me.Controls.Add(Me.Num15)
        Me.Controls.Add(Me.Num8)
        Me.Controls.Add(Me.Dot22)
        Me.Controls.Add(Me.Num1)
        Me.Controls.Add(Me.Dot30)
        Me.Controls.Add(Me.Num30)
        Me.Controls.Add(Me.Num23)
        Me.Controls.Add(Me.Num16)
        Me.Controls.Add(Me.Num9)
        Me.Controls.Add(Me.Dot31)
        Me.Controls.Add(Me.Num31)
        Me.Controls.Add(Me.Num24)
        Me.Controls.Add(Me.Dot32)
        Me.Controls.Add(Me.Num32)
        Me.Controls.Add(Me.Num17)
        Me.Controls.Add(Me.Num10)
        Me.Controls.Add(Me.Num25)
        Me.Controls.Add(Me.Dot23)
        Me.Controls.Add(Me.Num2)
        Me.Controls.Add(Me.Num18)
        Me.Controls.Add(Me.Dot33)
        Me.Controls.Add(Me.Num33)
        Me.Controls.Add(Me.Num11)
        Me.Controls.Add(Me.Num26)
        Me.Controls.Add(Me.Dot24)
        Me.Controls.Add(Me.Num3)
        Me.Controls.Add(Me.Num19)
        Me.Controls.Add(Me.Dot34)
        Me.Controls.Add(Me.Num34)
        Me.Controls.Add(Me.Dot25)
        Me.Controls.Add(Me.Num12)
        Me.Controls.Add(Me.Num27)
        Me.Controls.Add(Me.Num4)
        Me.Controls.Add(Me.Num20)
        Me.Controls.Add(Me.Dot35)
        Me.Controls.Add(Me.Num35)
        Me.Controls.Add(Me.Num13)
        Me.Controls.Add(Me.Dot26)
        Me.Controls.Add(Me.Num28)
        Me.Controls.Add(Me.Num21)
        Me.Controls.Add(Me.Num5)
        Me.Controls.Add(Me.Dot28)
        Me.Controls.Add(Me.Num14)
        Me.Controls.Add(Me.Num6)
        Me.Controls.Add(Me.Num7)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.HScrollBar2)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Dot8)
        Me.Controls.Add(Me.Dot9)
        Me.Controls.Add(Me.Dot10)
        Me.Controls.Add(Me.Dot11)
        Me.Controls.Add(Me.Dot12)
        Me.Controls.Add(Me.Dot13)
        Me.Controls.Add(Me.Dot14)
        Me.Controls.Add(Me.Dot1)
        Me.Controls.Add(Me.Dot2)
        Me.Controls.Add(Me.Dot3)
        Me.Controls.Add(Me.Dot4)
        Me.Controls.Add(Me.Dot5)
        Me.Controls.Add(Me.Dot6)
        Me.Controls.Add(Me.Dot7)
        Me.Controls.Add(Me.Dot27)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.Opacity = 0.0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "墨曲X 1.1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Num7 As System.Windows.Forms.Label
    Friend WithEvents Num6 As System.Windows.Forms.Label
    Friend WithEvents Num5 As System.Windows.Forms.Label
    Friend WithEvents Num4 As System.Windows.Forms.Label
    Friend WithEvents Num3 As System.Windows.Forms.Label
    Friend WithEvents Num2 As System.Windows.Forms.Label
    Friend WithEvents Num1 As System.Windows.Forms.Label
    Friend WithEvents Num14 As System.Windows.Forms.Label
    Friend WithEvents Num13 As System.Windows.Forms.Label
    Friend WithEvents Num12 As System.Windows.Forms.Label
    Friend WithEvents Num11 As System.Windows.Forms.Label
    Friend WithEvents Num10 As System.Windows.Forms.Label
    Friend WithEvents Num9 As System.Windows.Forms.Label
    Friend WithEvents Num8 As System.Windows.Forms.Label
    Friend WithEvents Num28 As System.Windows.Forms.Label
    Friend WithEvents Num27 As System.Windows.Forms.Label
    Friend WithEvents Num26 As System.Windows.Forms.Label
    Friend WithEvents Num25 As System.Windows.Forms.Label
    Friend WithEvents Num24 As System.Windows.Forms.Label
    Friend WithEvents Num23 As System.Windows.Forms.Label
    Friend WithEvents Num22 As System.Windows.Forms.Label
    Friend WithEvents Num35 As System.Windows.Forms.Label
    Friend WithEvents Num34 As System.Windows.Forms.Label
    Friend WithEvents Num33 As System.Windows.Forms.Label
    Friend WithEvents Num32 As System.Windows.Forms.Label
    Friend WithEvents Num31 As System.Windows.Forms.Label
    Friend WithEvents Num30 As System.Windows.Forms.Label
    Friend WithEvents Num29 As System.Windows.Forms.Label
    Friend WithEvents Num21 As System.Windows.Forms.Label
    Friend WithEvents Num20 As System.Windows.Forms.Label
    Friend WithEvents Num19 As System.Windows.Forms.Label
    Friend WithEvents Num18 As System.Windows.Forms.Label
    Friend WithEvents Num17 As System.Windows.Forms.Label
    Friend WithEvents Num16 As System.Windows.Forms.Label
    Friend WithEvents Num15 As System.Windows.Forms.Label
    Friend WithEvents Dot14 As System.Windows.Forms.Label
    Friend WithEvents Dot13 As System.Windows.Forms.Label
    Friend WithEvents Dot12 As System.Windows.Forms.Label
    Friend WithEvents Dot11 As System.Windows.Forms.Label
    Friend WithEvents Dot10 As System.Windows.Forms.Label
    Friend WithEvents Dot9 As System.Windows.Forms.Label
    Friend WithEvents Dot8 As System.Windows.Forms.Label
    Friend WithEvents Dot28 As System.Windows.Forms.Label
    Friend WithEvents Dot27 As System.Windows.Forms.Label
    Friend WithEvents Dot26 As System.Windows.Forms.Label
    Friend WithEvents Dot25 As System.Windows.Forms.Label
    Friend WithEvents Dot24 As System.Windows.Forms.Label
    Friend WithEvents Dot23 As System.Windows.Forms.Label
    Friend WithEvents Dot22 As System.Windows.Forms.Label
    Friend WithEvents Dot35 As System.Windows.Forms.Label
    Friend WithEvents Dot34 As System.Windows.Forms.Label
    Friend WithEvents Dot33 As System.Windows.Forms.Label
    Friend WithEvents Dot32 As System.Windows.Forms.Label
    Friend WithEvents Dot31 As System.Windows.Forms.Label
    Friend WithEvents Dot30 As System.Windows.Forms.Label
    Friend WithEvents Dot29 As System.Windows.Forms.Label
    Friend WithEvents Dot7 As System.Windows.Forms.Label
    Friend WithEvents Dot6 As System.Windows.Forms.Label
    Friend WithEvents Dot5 As System.Windows.Forms.Label
    Friend WithEvents Dot4 As System.Windows.Forms.Label
    Friend WithEvents Dot3 As System.Windows.Forms.Label
    Friend WithEvents Dot2 As System.Windows.Forms.Label
    Friend WithEvents Dot1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
