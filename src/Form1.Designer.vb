<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.TextBox134 = New System.Windows.Forms.TextBox()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.TextBox136 = New System.Windows.Forms.TextBox()
        Me.TextBox137 = New System.Windows.Forms.TextBox()
        Me.TextBox138 = New System.Windows.Forms.TextBox()
        Me.TextBox139 = New System.Windows.Forms.TextBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.TextBox140 = New System.Windows.Forms.TextBox()
        Me.TextBox141 = New System.Windows.Forms.TextBox()
        Me.TextBox142 = New System.Windows.Forms.TextBox()
        Me.TextBox143 = New System.Windows.Forms.TextBox()
        Me.TextBox144 = New System.Windows.Forms.TextBox()
        Me.TextBox145 = New System.Windows.Forms.TextBox()
        Me.TextBox146 = New System.Windows.Forms.TextBox()
        Me.TextBox147 = New System.Windows.Forms.TextBox()
        Me.TextBox148 = New System.Windows.Forms.TextBox()
        Me.TextBox149 = New System.Windows.Forms.TextBox()
        Me.TextBox150 = New System.Windows.Forms.TextBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.TextBox151 = New System.Windows.Forms.TextBox()
        Me.TextBox152 = New System.Windows.Forms.TextBox()
        Me.TextBox153 = New System.Windows.Forms.TextBox()
        Me.TextBox154 = New System.Windows.Forms.TextBox()
        Me.TextBox155 = New System.Windows.Forms.TextBox()
        Me.TextBox156 = New System.Windows.Forms.TextBox()
        Me.TextBox157 = New System.Windows.Forms.TextBox()
        Me.TextBox158 = New System.Windows.Forms.TextBox()
        Me.TextBox159 = New System.Windows.Forms.TextBox()
        Me.TextBox160 = New System.Windows.Forms.TextBox()
        Me.TextBox161 = New System.Windows.Forms.TextBox()
        Me.TextBox162 = New System.Windows.Forms.TextBox()
        Me.TextBox163 = New System.Windows.Forms.TextBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.TextBox164 = New System.Windows.Forms.TextBox()
        Me.TextBox165 = New System.Windows.Forms.TextBox()
        Me.TextBox166 = New System.Windows.Forms.TextBox()
        Me.TextBox167 = New System.Windows.Forms.TextBox()
        Me.TextBox168 = New System.Windows.Forms.TextBox()
        Me.TextBox169 = New System.Windows.Forms.TextBox()
        Me.TextBox170 = New System.Windows.Forms.TextBox()
        Me.TextBox171 = New System.Windows.Forms.TextBox()
        Me.TextBox172 = New System.Windows.Forms.TextBox()
        Me.TextBox173 = New System.Windows.Forms.TextBox()
        Me.TextBox174 = New System.Windows.Forms.TextBox()
        Me.TextBox175 = New System.Windows.Forms.TextBox()
        Me.TextBox176 = New System.Windows.Forms.TextBox()
        Me.TextBox177 = New System.Windows.Forms.TextBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox178 = New System.Windows.Forms.TextBox()
        Me.TextBox179 = New System.Windows.Forms.TextBox()
        Me.TextBox180 = New System.Windows.Forms.TextBox()
        Me.TextBox181 = New System.Windows.Forms.TextBox()
        Me.TextBox182 = New System.Windows.Forms.TextBox()
        Me.TextBox183 = New System.Windows.Forms.TextBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.TextBox184 = New System.Windows.Forms.TextBox()
        Me.TextBox185 = New System.Windows.Forms.TextBox()
        Me.TextBox186 = New System.Windows.Forms.TextBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox187 = New System.Windows.Forms.TextBox()
        Me.TextBox188 = New System.Windows.Forms.TextBox()
        Me.TextBox189 = New System.Windows.Forms.TextBox()
        Me.TextBox190 = New System.Windows.Forms.TextBox()
        Me.TextBox191 = New System.Windows.Forms.TextBox()
        Me.TextBox192 = New System.Windows.Forms.TextBox()
        Me.TextBox193 = New System.Windows.Forms.TextBox()
        Me.TextBox194 = New System.Windows.Forms.TextBox()
        Me.TextBox195 = New System.Windows.Forms.TextBox()
        Me.TextBox196 = New System.Windows.Forms.TextBox()
        Me.TextBox197 = New System.Windows.Forms.TextBox()
        Me.TextBox198 = New System.Windows.Forms.TextBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.TextBox199 = New System.Windows.Forms.TextBox()
        Me.TextBox200 = New System.Windows.Forms.TextBox()
        Me.TextBox201 = New System.Windows.Forms.TextBox()
        Me.TextBox202 = New System.Windows.Forms.TextBox()
        Me.TextBox203 = New System.Windows.Forms.TextBox()
        Me.TextBox204 = New System.Windows.Forms.TextBox()
        Me.TextBox205 = New System.Windows.Forms.TextBox()
        Me.TextBox206 = New System.Windows.Forms.TextBox()
        Me.TextBox207 = New System.Windows.Forms.TextBox()
        Me.TextBox208 = New System.Windows.Forms.TextBox()
        Me.TextBox209 = New System.Windows.Forms.TextBox()
        Me.TextBox210 = New System.Windows.Forms.TextBox()
        Me.TextBox211 = New System.Windows.Forms.TextBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.TabPage24 = New System.Windows.Forms.TabPage()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.TextBox212 = New System.Windows.Forms.TextBox()
        Me.TextBox215 = New System.Windows.Forms.TextBox()
        Me.TextBox214 = New System.Windows.Forms.TextBox()
        Me.TextBox213 = New System.Windows.Forms.TextBox()
        Me.TextBox219 = New System.Windows.Forms.TextBox()
        Me.TextBox218 = New System.Windows.Forms.TextBox()
        Me.TextBox217 = New System.Windows.Forms.TextBox()
        Me.TextBox216 = New System.Windows.Forms.TextBox()
        Me.TextBox223 = New System.Windows.Forms.TextBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage13.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage17.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage19.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage20.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage21.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(15, 26)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(3, 205)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(119, 13)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Šablona názvu souboru"
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.Button15)
        Me.TabPage13.Controls.Add(Me.Button16)
        Me.TabPage13.Controls.Add(Me.TextBox110)
        Me.TabPage13.Controls.Add(Me.TextBox111)
        Me.TabPage13.Controls.Add(Me.TextBox112)
        Me.TabPage13.Controls.Add(Me.TextBox113)
        Me.TabPage13.Controls.Add(Me.TextBox114)
        Me.TabPage13.Controls.Add(Me.TextBox115)
        Me.TabPage13.Controls.Add(Me.TextBox116)
        Me.TabPage13.Controls.Add(Me.TextBox117)
        Me.TabPage13.Controls.Add(Me.PictureBox12)
        Me.TabPage13.Location = New System.Drawing.Point(4, 40)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(685, 685)
        Me.TabPage13.TabIndex = 0
        Me.TabPage13.Text = "Obdélník - Kruh"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button15.Location = New System.Drawing.Point(523, 656)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 23)
        Me.Button15.TabIndex = 12
        Me.Button15.Text = My.MySettings.Default.Create
        Me.Button15.UseVisualStyleBackColor = True
        Me.Button15.Visible = False
        '
        'Button16
        '
        Me.Button16.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button16.Location = New System.Drawing.Point(604, 656)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 23)
        Me.Button16.TabIndex = 11
        Me.Button16.Text = My.MySettings.Default.Create
        Me.Button16.UseVisualStyleBackColor = True
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(379, 13)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(30, 20)
        Me.TextBox110.TabIndex = 0
        Me.TextBox110.Text = "1"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(359, 347)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(30, 20)
        Me.TextBox111.TabIndex = 4
        Me.TextBox111.Text = "0"
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(513, 477)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(30, 20)
        Me.TextBox112.TabIndex = 6
        Me.TextBox112.Text = "10"
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(335, 316)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(30, 20)
        Me.TextBox113.TabIndex = 3
        Me.TextBox113.Text = "10"
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(360, 228)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(30, 20)
        Me.TextBox114.TabIndex = 2
        Me.TextBox114.Text = "90"
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(315, 611)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(30, 20)
        Me.TextBox115.TabIndex = 7
        Me.TextBox115.Text = "10"
        '
        'TextBox116
        '
        Me.TextBox116.Location = New System.Drawing.Point(486, 423)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(30, 20)
        Me.TextBox116.TabIndex = 5
        Me.TextBox116.Text = "0"
        '
        'TextBox117
        '
        Me.TextBox117.Location = New System.Drawing.Point(493, 156)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(30, 20)
        Me.TextBox117.TabIndex = 1
        Me.TextBox117.Text = "10"
        '
        'PictureBox12
        '
        Me.PictureBox12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox12.Image = My.Resources.Resources.PIC0001
        Me.PictureBox12.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 10
        Me.PictureBox12.TabStop = False
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Button17)
        Me.TabPage14.Controls.Add(Me.TextBox118)
        Me.TabPage14.Controls.Add(Me.TextBox119)
        Me.TabPage14.Controls.Add(Me.TextBox120)
        Me.TabPage14.Controls.Add(Me.TextBox121)
        Me.TabPage14.Controls.Add(Me.PictureBox13)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(685, 703)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "Kužel - přímý"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button17.Location = New System.Drawing.Point(604, 656)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(75, 23)
        Me.Button17.TabIndex = 12
        Me.Button17.Text = My.MySettings.Default.Create
        Me.Button17.UseVisualStyleBackColor = True
        '
        'TextBox118
        '
        Me.TextBox118.Location = New System.Drawing.Point(378, 619)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(30, 20)
        Me.TextBox118.TabIndex = 4
        Me.TextBox118.Text = "1"
        '
        'TextBox119
        '
        Me.TextBox119.Location = New System.Drawing.Point(494, 454)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(30, 20)
        Me.TextBox119.TabIndex = 3
        Me.TextBox119.Text = "50"
        '
        'TextBox120
        '
        Me.TextBox120.Location = New System.Drawing.Point(162, 454)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(30, 20)
        Me.TextBox120.TabIndex = 2
        Me.TextBox120.Text = "100"
        '
        'TextBox121
        '
        Me.TextBox121.Location = New System.Drawing.Point(494, 125)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(30, 20)
        Me.TextBox121.TabIndex = 1
        Me.TextBox121.Text = "150"
        '
        'PictureBox13
        '
        Me.PictureBox13.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox13.Image = My.Resources.Resources.PIC0002
        Me.PictureBox13.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 0
        Me.PictureBox13.TabStop = False
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.Button18)
        Me.TabPage15.Controls.Add(Me.TextBox122)
        Me.TabPage15.Controls.Add(Me.TextBox123)
        Me.TabPage15.Controls.Add(Me.TextBox124)
        Me.TabPage15.Controls.Add(Me.TextBox125)
        Me.TabPage15.Controls.Add(Me.TextBox126)
        Me.TabPage15.Controls.Add(Me.TextBox127)
        Me.TabPage15.Controls.Add(Me.PictureBox14)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(685, 703)
        Me.TabPage15.TabIndex = 2
        Me.TabPage15.Text = "Kužel - zkosený"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button18.Location = New System.Drawing.Point(604, 656)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(75, 23)
        Me.Button18.TabIndex = 13
        Me.Button18.Text = My.MySettings.Default.Create
        Me.Button18.UseVisualStyleBackColor = True
        '
        'TextBox122
        '
        Me.TextBox122.Location = New System.Drawing.Point(477, 419)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(30, 20)
        Me.TextBox122.TabIndex = 11
        Me.TextBox122.Text = "0"
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(502, 448)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(30, 20)
        Me.TextBox123.TabIndex = 10
        Me.TextBox123.Text = "50"
        '
        'TextBox124
        '
        Me.TextBox124.Location = New System.Drawing.Point(365, 301)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(30, 20)
        Me.TextBox124.TabIndex = 9
        Me.TextBox124.Text = "1"
        '
        'TextBox125
        '
        Me.TextBox125.Location = New System.Drawing.Point(275, 331)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(30, 20)
        Me.TextBox125.TabIndex = 8
        Me.TextBox125.Text = "0"
        '
        'TextBox126
        '
        Me.TextBox126.Location = New System.Drawing.Point(151, 479)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(30, 20)
        Me.TextBox126.TabIndex = 3
        Me.TextBox126.Text = "100"
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(493, 126)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(30, 20)
        Me.TextBox127.TabIndex = 1
        Me.TextBox127.Text = "150"
        '
        'PictureBox14
        '
        Me.PictureBox14.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox14.Image = My.Resources.Resources.PIC0003
        Me.PictureBox14.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox14.TabIndex = 0
        Me.PictureBox14.TabStop = False
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.Button19)
        Me.TabPage16.Controls.Add(Me.TextBox128)
        Me.TabPage16.Controls.Add(Me.TextBox129)
        Me.TabPage16.Controls.Add(Me.TextBox130)
        Me.TabPage16.Controls.Add(Me.TextBox131)
        Me.TabPage16.Controls.Add(Me.TextBox132)
        Me.TabPage16.Controls.Add(Me.TextBox133)
        Me.TabPage16.Controls.Add(Me.TextBox134)
        Me.TabPage16.Controls.Add(Me.TextBox135)
        Me.TabPage16.Controls.Add(Me.TextBox136)
        Me.TabPage16.Controls.Add(Me.TextBox137)
        Me.TabPage16.Controls.Add(Me.TextBox138)
        Me.TabPage16.Controls.Add(Me.TextBox139)
        Me.TabPage16.Controls.Add(Me.PictureBox15)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(685, 703)
        Me.TabPage16.TabIndex = 3
        Me.TabPage16.Text = "Kužel - Válec"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button19.Location = New System.Drawing.Point(604, 656)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(75, 23)
        Me.Button19.TabIndex = 12
        Me.Button19.Text = My.MySettings.Default.Create
        Me.Button19.UseVisualStyleBackColor = True
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(184, 235)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(30, 20)
        Me.TextBox128.TabIndex = 3
        Me.TextBox128.Text = "1"
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(42, 118)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(30, 20)
        Me.TextBox129.TabIndex = 10
        Me.TextBox129.Text = "100"
        '
        'TextBox130
        '
        Me.TextBox130.Location = New System.Drawing.Point(12, 574)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(30, 20)
        Me.TextBox130.TabIndex = 11
        Me.TextBox130.Text = "0"
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(149, 313)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(30, 20)
        Me.TextBox131.TabIndex = 0
        Me.TextBox131.Text = "100"
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(455, 413)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(30, 20)
        Me.TextBox132.TabIndex = 9
        Me.TextBox132.Text = "0"
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(122, 60)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(30, 20)
        Me.TextBox133.TabIndex = 1
        Me.TextBox133.Text = "50"
        '
        'TextBox134
        '
        Me.TextBox134.Location = New System.Drawing.Point(235, 58)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(30, 20)
        Me.TextBox134.TabIndex = 8
        Me.TextBox134.Text = "90"
        '
        'TextBox135
        '
        Me.TextBox135.Location = New System.Drawing.Point(469, 157)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(30, 20)
        Me.TextBox135.TabIndex = 4
        Me.TextBox135.Text = "40"
        '
        'TextBox136
        '
        Me.TextBox136.Location = New System.Drawing.Point(646, 97)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(30, 20)
        Me.TextBox136.TabIndex = 6
        Me.TextBox136.Text = "1"
        '
        'TextBox137
        '
        Me.TextBox137.Location = New System.Drawing.Point(650, 141)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(30, 20)
        Me.TextBox137.TabIndex = 7
        Me.TextBox137.Text = "0"
        '
        'TextBox138
        '
        Me.TextBox138.Location = New System.Drawing.Point(220, 343)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(30, 20)
        Me.TextBox138.TabIndex = 5
        Me.TextBox138.Text = "100"
        '
        'TextBox139
        '
        Me.TextBox139.Location = New System.Drawing.Point(6, 186)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(30, 20)
        Me.TextBox139.TabIndex = 2
        Me.TextBox139.Text = "150"
        '
        'PictureBox15
        '
        Me.PictureBox15.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox15.Image = My.Resources.Resources.PIC0004
        Me.PictureBox15.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox15.TabIndex = 0
        Me.PictureBox15.TabStop = False
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.Button20)
        Me.TabPage17.Controls.Add(Me.TextBox140)
        Me.TabPage17.Controls.Add(Me.TextBox141)
        Me.TabPage17.Controls.Add(Me.TextBox142)
        Me.TabPage17.Controls.Add(Me.TextBox143)
        Me.TabPage17.Controls.Add(Me.TextBox144)
        Me.TabPage17.Controls.Add(Me.TextBox145)
        Me.TabPage17.Controls.Add(Me.TextBox146)
        Me.TabPage17.Controls.Add(Me.TextBox147)
        Me.TabPage17.Controls.Add(Me.TextBox148)
        Me.TabPage17.Controls.Add(Me.TextBox149)
        Me.TabPage17.Controls.Add(Me.TextBox150)
        Me.TabPage17.Controls.Add(Me.PictureBox16)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(685, 703)
        Me.TabPage17.TabIndex = 4
        Me.TabPage17.Text = "Válec - Válec"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button20.Location = New System.Drawing.Point(604, 656)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(75, 23)
        Me.Button20.TabIndex = 24
        Me.Button20.Text = My.MySettings.Default.Create
        Me.Button20.UseVisualStyleBackColor = True
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(201, 237)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(30, 20)
        Me.TextBox140.TabIndex = 15
        Me.TextBox140.Text = "1"
        '
        'TextBox141
        '
        Me.TextBox141.Location = New System.Drawing.Point(41, 125)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(30, 20)
        Me.TextBox141.TabIndex = 22
        Me.TextBox141.Text = "100"
        '
        'TextBox142
        '
        Me.TextBox142.Location = New System.Drawing.Point(54, 553)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(30, 20)
        Me.TextBox142.TabIndex = 23
        Me.TextBox142.Text = "0"
        '
        'TextBox143
        '
        Me.TextBox143.Location = New System.Drawing.Point(162, 315)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(30, 20)
        Me.TextBox143.TabIndex = 12
        Me.TextBox143.Text = "100"
        '
        'TextBox144
        '
        Me.TextBox144.Location = New System.Drawing.Point(464, 413)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(30, 20)
        Me.TextBox144.TabIndex = 21
        Me.TextBox144.Text = "0"
        '
        'TextBox145
        '
        Me.TextBox145.Location = New System.Drawing.Point(234, 65)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(30, 20)
        Me.TextBox145.TabIndex = 20
        Me.TextBox145.Text = "90"
        '
        'TextBox146
        '
        Me.TextBox146.Location = New System.Drawing.Point(468, 164)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(30, 20)
        Me.TextBox146.TabIndex = 16
        Me.TextBox146.Text = "40"
        '
        'TextBox147
        '
        Me.TextBox147.Location = New System.Drawing.Point(645, 104)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(30, 20)
        Me.TextBox147.TabIndex = 18
        Me.TextBox147.Text = "1"
        '
        'TextBox148
        '
        Me.TextBox148.Location = New System.Drawing.Point(649, 148)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(30, 20)
        Me.TextBox148.TabIndex = 19
        Me.TextBox148.Text = "0"
        '
        'TextBox149
        '
        Me.TextBox149.Location = New System.Drawing.Point(219, 350)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(30, 20)
        Me.TextBox149.TabIndex = 17
        Me.TextBox149.Text = "100"
        '
        'TextBox150
        '
        Me.TextBox150.Location = New System.Drawing.Point(5, 193)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(30, 20)
        Me.TextBox150.TabIndex = 14
        Me.TextBox150.Text = "150"
        '
        'PictureBox16
        '
        Me.PictureBox16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox16.Image = My.Resources.Resources.PIC0005
        Me.PictureBox16.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox16.TabIndex = 0
        Me.PictureBox16.TabStop = False
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.TextBox151)
        Me.TabPage18.Controls.Add(Me.TextBox152)
        Me.TabPage18.Controls.Add(Me.TextBox153)
        Me.TabPage18.Controls.Add(Me.TextBox154)
        Me.TabPage18.Controls.Add(Me.TextBox155)
        Me.TabPage18.Controls.Add(Me.TextBox156)
        Me.TabPage18.Controls.Add(Me.TextBox157)
        Me.TabPage18.Controls.Add(Me.TextBox158)
        Me.TabPage18.Controls.Add(Me.TextBox159)
        Me.TabPage18.Controls.Add(Me.TextBox160)
        Me.TabPage18.Controls.Add(Me.TextBox161)
        Me.TabPage18.Controls.Add(Me.TextBox162)
        Me.TabPage18.Controls.Add(Me.TextBox163)
        Me.TabPage18.Controls.Add(Me.PictureBox17)
        Me.TabPage18.Controls.Add(Me.Button21)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(685, 703)
        Me.TabPage18.TabIndex = 5
        Me.TabPage18.Text = "Obdélník - Válec"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(187, 357)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(30, 20)
        Me.TextBox151.TabIndex = 6
        Me.TextBox151.Text = "200"
        '
        'TextBox152
        '
        Me.TextBox152.Location = New System.Drawing.Point(12, 147)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(30, 20)
        Me.TextBox152.TabIndex = 2
        Me.TextBox152.Text = "300"
        '
        'TextBox153
        '
        Me.TextBox153.Location = New System.Drawing.Point(149, 614)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(30, 20)
        Me.TextBox153.TabIndex = 0
        Me.TextBox153.Text = "150"
        '
        'TextBox154
        '
        Me.TextBox154.Location = New System.Drawing.Point(12, 509)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(30, 20)
        Me.TextBox154.TabIndex = 1
        Me.TextBox154.Text = "100"
        '
        'TextBox155
        '
        Me.TextBox155.Location = New System.Drawing.Point(11, 599)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(30, 20)
        Me.TextBox155.TabIndex = 9
        Me.TextBox155.Text = "0"
        '
        'TextBox156
        '
        Me.TextBox156.Location = New System.Drawing.Point(88, 263)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(30, 20)
        Me.TextBox156.TabIndex = 4
        Me.TextBox156.Text = "75"
        '
        'TextBox157
        '
        Me.TextBox157.Location = New System.Drawing.Point(87, 205)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(30, 20)
        Me.TextBox157.TabIndex = 3
        Me.TextBox157.Text = "1"
        '
        'TextBox158
        '
        Me.TextBox158.Location = New System.Drawing.Point(370, 214)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(30, 20)
        Me.TextBox158.TabIndex = 5
        Me.TextBox158.Text = "50"
        '
        'TextBox159
        '
        Me.TextBox159.Location = New System.Drawing.Point(640, 186)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(30, 20)
        Me.TextBox159.TabIndex = 8
        Me.TextBox159.Text = "0"
        '
        'TextBox160
        '
        Me.TextBox160.Location = New System.Drawing.Point(638, 126)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(30, 20)
        Me.TextBox160.TabIndex = 7
        Me.TextBox160.Text = "1"
        '
        'TextBox161
        '
        Me.TextBox161.Location = New System.Drawing.Point(295, 445)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(30, 20)
        Me.TextBox161.TabIndex = 11
        Me.TextBox161.Text = "0"
        '
        'TextBox162
        '
        Me.TextBox162.Location = New System.Drawing.Point(223, 19)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(30, 20)
        Me.TextBox162.TabIndex = 12
        Me.TextBox162.Text = "90"
        '
        'TextBox163
        '
        Me.TextBox163.Location = New System.Drawing.Point(40, 108)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(30, 20)
        Me.TextBox163.TabIndex = 10
        Me.TextBox163.Text = "0"
        '
        'PictureBox17
        '
        Me.PictureBox17.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox17.Image = My.Resources.Resources.PIC0006
        Me.PictureBox17.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox17.TabIndex = 0
        Me.PictureBox17.TabStop = False
        '
        'Button21
        '
        Me.Button21.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button21.Location = New System.Drawing.Point(604, 656)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(75, 23)
        Me.Button21.TabIndex = 13
        Me.Button21.Text = My.MySettings.Default.Create
        Me.Button21.UseVisualStyleBackColor = True
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.TextBox164)
        Me.TabPage19.Controls.Add(Me.TextBox165)
        Me.TabPage19.Controls.Add(Me.TextBox166)
        Me.TabPage19.Controls.Add(Me.TextBox167)
        Me.TabPage19.Controls.Add(Me.TextBox168)
        Me.TabPage19.Controls.Add(Me.TextBox169)
        Me.TabPage19.Controls.Add(Me.TextBox170)
        Me.TabPage19.Controls.Add(Me.TextBox171)
        Me.TabPage19.Controls.Add(Me.TextBox172)
        Me.TabPage19.Controls.Add(Me.TextBox173)
        Me.TabPage19.Controls.Add(Me.TextBox174)
        Me.TabPage19.Controls.Add(Me.TextBox175)
        Me.TabPage19.Controls.Add(Me.TextBox176)
        Me.TabPage19.Controls.Add(Me.TextBox177)
        Me.TabPage19.Controls.Add(Me.PictureBox18)
        Me.TabPage19.Controls.Add(Me.Button22)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(685, 703)
        Me.TabPage19.TabIndex = 6
        Me.TabPage19.Text = "Obdélník - Obdélník"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'TextBox164
        '
        Me.TextBox164.Location = New System.Drawing.Point(209, 246)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(30, 20)
        Me.TextBox164.TabIndex = 23
        Me.TextBox164.Text = "1"
        '
        'TextBox165
        '
        Me.TextBox165.Location = New System.Drawing.Point(235, 587)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(30, 20)
        Me.TextBox165.TabIndex = 22
        Me.TextBox165.Text = "100"
        '
        'TextBox166
        '
        Me.TextBox166.Location = New System.Drawing.Point(168, 416)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(30, 20)
        Me.TextBox166.TabIndex = 21
        Me.TextBox166.Text = "50"
        '
        'TextBox167
        '
        Me.TextBox167.Location = New System.Drawing.Point(133, 178)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(30, 20)
        Me.TextBox167.TabIndex = 20
        Me.TextBox167.Text = "200"
        '
        'TextBox168
        '
        Me.TextBox168.Location = New System.Drawing.Point(162, 129)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(30, 20)
        Me.TextBox168.TabIndex = 19
        Me.TextBox168.Text = "100"
        '
        'TextBox169
        '
        Me.TextBox169.Location = New System.Drawing.Point(507, 447)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(30, 20)
        Me.TextBox169.TabIndex = 18
        Me.TextBox169.Text = "30"
        '
        'TextBox170
        '
        Me.TextBox170.Location = New System.Drawing.Point(485, 527)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(30, 20)
        Me.TextBox170.TabIndex = 17
        Me.TextBox170.Text = "0"
        '
        'TextBox171
        '
        Me.TextBox171.Location = New System.Drawing.Point(429, 510)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(30, 20)
        Me.TextBox171.TabIndex = 16
        Me.TextBox171.Text = "15"
        '
        'TextBox172
        '
        Me.TextBox172.Location = New System.Drawing.Point(412, 442)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(30, 20)
        Me.TextBox172.TabIndex = 15
        Me.TextBox172.Text = "1"
        '
        'TextBox173
        '
        Me.TextBox173.Location = New System.Drawing.Point(173, 449)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(30, 20)
        Me.TextBox173.TabIndex = 14
        Me.TextBox173.Text = "0"
        '
        'TextBox174
        '
        Me.TextBox174.Location = New System.Drawing.Point(198, 533)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(30, 20)
        Me.TextBox174.TabIndex = 13
        Me.TextBox174.Text = "50"
        '
        'TextBox175
        '
        Me.TextBox175.Location = New System.Drawing.Point(440, 254)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(30, 20)
        Me.TextBox175.TabIndex = 12
        Me.TextBox175.Text = "150"
        '
        'TextBox176
        '
        Me.TextBox176.Location = New System.Drawing.Point(486, 78)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(30, 20)
        Me.TextBox176.TabIndex = 11
        Me.TextBox176.Text = "40"
        '
        'TextBox177
        '
        Me.TextBox177.Location = New System.Drawing.Point(384, 33)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(30, 20)
        Me.TextBox177.TabIndex = 10
        Me.TextBox177.Text = "90"
        '
        'PictureBox18
        '
        Me.PictureBox18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox18.Image = My.Resources.Resources.PIC0007
        Me.PictureBox18.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox18.TabIndex = 24
        Me.PictureBox18.TabStop = False
        '
        'Button22
        '
        Me.Button22.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button22.Location = New System.Drawing.Point(604, 656)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(75, 23)
        Me.Button22.TabIndex = 1
        Me.Button22.Text = My.MySettings.Default.Create
        Me.Button22.UseVisualStyleBackColor = True
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.Label18)
        Me.TabPage20.Controls.Add(Me.Label19)
        Me.TabPage20.Controls.Add(Me.TextBox178)
        Me.TabPage20.Controls.Add(Me.TextBox179)
        Me.TabPage20.Controls.Add(Me.TextBox180)
        Me.TabPage20.Controls.Add(Me.TextBox181)
        Me.TabPage20.Controls.Add(Me.TextBox182)
        Me.TabPage20.Controls.Add(Me.TextBox183)
        Me.TabPage20.Controls.Add(Me.PictureBox19)
        Me.TabPage20.Controls.Add(Me.Button23)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(685, 703)
        Me.TabPage20.TabIndex = 7
        Me.TabPage20.Text = "Koleno"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(519, 67)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(70, 13)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "Šířka mezery"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(505, 31)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 13)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "Počet segmentů"
        '
        'TextBox178
        '
        Me.TextBox178.Location = New System.Drawing.Point(258, 617)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(30, 20)
        Me.TextBox178.TabIndex = 3
        Me.TextBox178.Text = "150"
        '
        'TextBox179
        '
        Me.TextBox179.Location = New System.Drawing.Point(595, 64)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(30, 20)
        Me.TextBox179.TabIndex = 5
        Me.TextBox179.Text = "1"
        '
        'TextBox180
        '
        Me.TextBox180.Location = New System.Drawing.Point(595, 28)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(30, 20)
        Me.TextBox180.TabIndex = 4
        Me.TextBox180.Text = "5"
        '
        'TextBox181
        '
        Me.TextBox181.Location = New System.Drawing.Point(468, 177)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(30, 20)
        Me.TextBox181.TabIndex = 2
        Me.TextBox181.Text = "90"
        '
        'TextBox182
        '
        Me.TextBox182.Location = New System.Drawing.Point(45, 177)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(30, 20)
        Me.TextBox182.TabIndex = 1
        Me.TextBox182.Text = "50"
        '
        'TextBox183
        '
        Me.TextBox183.Location = New System.Drawing.Point(493, 585)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(30, 20)
        Me.TextBox183.TabIndex = 0
        Me.TextBox183.Text = "100"
        '
        'PictureBox19
        '
        Me.PictureBox19.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox19.Image = My.Resources.Resources.PIC0008
        Me.PictureBox19.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox19.TabIndex = 30
        Me.PictureBox19.TabStop = False
        '
        'Button23
        '
        Me.Button23.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button23.Location = New System.Drawing.Point(604, 656)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(75, 23)
        Me.Button23.TabIndex = 6
        Me.Button23.Text = My.MySettings.Default.Create
        Me.Button23.UseVisualStyleBackColor = True
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.TextBox184)
        Me.TabPage21.Controls.Add(Me.TextBox185)
        Me.TabPage21.Controls.Add(Me.TextBox186)
        Me.TabPage21.Controls.Add(Me.PictureBox20)
        Me.TabPage21.Controls.Add(Me.Button24)
        Me.TabPage21.Location = New System.Drawing.Point(4, 40)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(685, 685)
        Me.TabPage21.TabIndex = 8
        Me.TabPage21.Text = "Kompenzátor"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'TextBox184
        '
        Me.TextBox184.Location = New System.Drawing.Point(578, 67)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(30, 20)
        Me.TextBox184.TabIndex = 8
        Me.TextBox184.Text = "30"
        '
        'TextBox185
        '
        Me.TextBox185.Location = New System.Drawing.Point(564, 428)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(30, 20)
        Me.TextBox185.TabIndex = 7
        Me.TextBox185.Text = "100"
        '
        'TextBox186
        '
        Me.TextBox186.Location = New System.Drawing.Point(300, 428)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(30, 20)
        Me.TextBox186.TabIndex = 6
        Me.TextBox186.Text = "50"
        '
        'PictureBox20
        '
        Me.PictureBox20.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox20.Image = My.Resources.Resources.PIC0009
        Me.PictureBox20.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox20.TabIndex = 0
        Me.PictureBox20.TabStop = False
        '
        'Button24
        '
        Me.Button24.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button24.Location = New System.Drawing.Point(604, 656)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(75, 23)
        Me.Button24.TabIndex = 12
        Me.Button24.Text = My.MySettings.Default.Create
        Me.Button24.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.Label20)
        Me.TabPage22.Controls.Add(Me.Label21)
        Me.TabPage22.Controls.Add(Me.Label22)
        Me.TabPage22.Controls.Add(Me.TextBox187)
        Me.TabPage22.Controls.Add(Me.TextBox188)
        Me.TabPage22.Controls.Add(Me.TextBox189)
        Me.TabPage22.Controls.Add(Me.TextBox190)
        Me.TabPage22.Controls.Add(Me.TextBox191)
        Me.TabPage22.Controls.Add(Me.TextBox192)
        Me.TabPage22.Controls.Add(Me.TextBox193)
        Me.TabPage22.Controls.Add(Me.TextBox194)
        Me.TabPage22.Controls.Add(Me.TextBox195)
        Me.TabPage22.Controls.Add(Me.TextBox196)
        Me.TabPage22.Controls.Add(Me.TextBox197)
        Me.TabPage22.Controls.Add(Me.TextBox198)
        Me.TabPage22.Controls.Add(Me.PictureBox21)
        Me.TabPage22.Controls.Add(Me.Button25)
        Me.TabPage22.Location = New System.Drawing.Point(4, 40)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(685, 685)
        Me.TabPage22.TabIndex = 9
        Me.TabPage22.Text = "Válcová roura Y"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(597, 259)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(69, 13)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Zadní trubka"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(71, 202)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(73, 13)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "Přední trubka"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(446, 598)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(66, 13)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "Dolní trubka"
        '
        'TextBox187
        '
        Me.TextBox187.Location = New System.Drawing.Point(480, 163)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(30, 20)
        Me.TextBox187.TabIndex = 11
        Me.TextBox187.Text = "60"
        '
        'TextBox188
        '
        Me.TextBox188.Location = New System.Drawing.Point(220, 148)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(30, 20)
        Me.TextBox188.TabIndex = 7
        Me.TextBox188.Text = "60"
        '
        'TextBox189
        '
        Me.TextBox189.Location = New System.Drawing.Point(155, 421)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(30, 20)
        Me.TextBox189.TabIndex = 6
        Me.TextBox189.Text = "0"
        '
        'TextBox190
        '
        Me.TextBox190.Location = New System.Drawing.Point(87, 383)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(30, 20)
        Me.TextBox190.TabIndex = 5
        Me.TextBox190.Text = "1"
        '
        'TextBox191
        '
        Me.TextBox191.Location = New System.Drawing.Point(409, 214)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(30, 20)
        Me.TextBox191.TabIndex = 8
        Me.TextBox191.Text = "50"
        '
        'TextBox192
        '
        Me.TextBox192.Location = New System.Drawing.Point(636, 524)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(30, 20)
        Me.TextBox192.TabIndex = 3
        Me.TextBox192.Text = "0"
        '
        'TextBox193
        '
        Me.TextBox193.Location = New System.Drawing.Point(635, 469)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(30, 20)
        Me.TextBox193.TabIndex = 2
        Me.TextBox193.Text = "1"
        '
        'TextBox194
        '
        Me.TextBox194.Location = New System.Drawing.Point(302, 222)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(30, 20)
        Me.TextBox194.TabIndex = 4
        Me.TextBox194.Text = "50"
        '
        'TextBox195
        '
        Me.TextBox195.Location = New System.Drawing.Point(317, 8)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(30, 20)
        Me.TextBox195.TabIndex = 10
        Me.TextBox195.Text = "0"
        '
        'TextBox196
        '
        Me.TextBox196.Location = New System.Drawing.Point(392, 26)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(30, 20)
        Me.TextBox196.TabIndex = 9
        Me.TextBox196.Text = "1"
        '
        'TextBox197
        '
        Me.TextBox197.Location = New System.Drawing.Point(221, 481)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(30, 20)
        Me.TextBox197.TabIndex = 1
        Me.TextBox197.Text = "200"
        '
        'TextBox198
        '
        Me.TextBox198.Location = New System.Drawing.Point(340, 614)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(30, 20)
        Me.TextBox198.TabIndex = 0
        Me.TextBox198.Text = "100"
        '
        'PictureBox21
        '
        Me.PictureBox21.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox21.Image = My.Resources.Resources.PIC0010
        Me.PictureBox21.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox21.TabIndex = 0
        Me.PictureBox21.TabStop = False
        '
        'Button25
        '
        Me.Button25.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button25.Location = New System.Drawing.Point(604, 654)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(75, 23)
        Me.Button25.TabIndex = 12
        Me.Button25.Text = My.MySettings.Default.Create
        Me.Button25.UseVisualStyleBackColor = True
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.TextBox199)
        Me.TabPage23.Controls.Add(Me.TextBox200)
        Me.TabPage23.Controls.Add(Me.TextBox201)
        Me.TabPage23.Controls.Add(Me.TextBox202)
        Me.TabPage23.Controls.Add(Me.TextBox203)
        Me.TabPage23.Controls.Add(Me.TextBox204)
        Me.TabPage23.Controls.Add(Me.TextBox205)
        Me.TabPage23.Controls.Add(Me.TextBox206)
        Me.TabPage23.Controls.Add(Me.TextBox207)
        Me.TabPage23.Controls.Add(Me.TextBox208)
        Me.TabPage23.Controls.Add(Me.TextBox209)
        Me.TabPage23.Controls.Add(Me.TextBox210)
        Me.TabPage23.Controls.Add(Me.TextBox211)
        Me.TabPage23.Controls.Add(Me.PictureBox22)
        Me.TabPage23.Controls.Add(Me.Button26)
        Me.TabPage23.Location = New System.Drawing.Point(4, 40)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(685, 685)
        Me.TabPage23.TabIndex = 10
        Me.TabPage23.Text = "Válec - Obdélník"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'TextBox199
        '
        Me.TextBox199.Location = New System.Drawing.Point(257, 105)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(30, 20)
        Me.TextBox199.TabIndex = 13
        Me.TextBox199.Text = "75"
        '
        'TextBox200
        '
        Me.TextBox200.Location = New System.Drawing.Point(334, 388)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(30, 20)
        Me.TextBox200.TabIndex = 5
        Me.TextBox200.Text = "60"
        '
        'TextBox201
        '
        Me.TextBox201.Location = New System.Drawing.Point(336, 418)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(30, 20)
        Me.TextBox201.TabIndex = 7
        Me.TextBox201.Text = "1"
        '
        'TextBox202
        '
        Me.TextBox202.Location = New System.Drawing.Point(408, 356)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(30, 20)
        Me.TextBox202.TabIndex = 4
        Me.TextBox202.Text = "50"
        '
        'TextBox203
        '
        Me.TextBox203.Location = New System.Drawing.Point(439, 445)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(30, 20)
        Me.TextBox203.TabIndex = 8
        Me.TextBox203.Text = "25"
        '
        'TextBox204
        '
        Me.TextBox204.Location = New System.Drawing.Point(487, 456)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(30, 20)
        Me.TextBox204.TabIndex = 11
        Me.TextBox204.Text = "0"
        '
        'TextBox205
        '
        Me.TextBox205.Location = New System.Drawing.Point(387, 558)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(30, 20)
        Me.TextBox205.TabIndex = 6
        Me.TextBox205.Text = "100"
        '
        'TextBox206
        '
        Me.TextBox206.Location = New System.Drawing.Point(363, 610)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(30, 20)
        Me.TextBox206.TabIndex = 2
        Me.TextBox206.Text = "1"
        '
        'TextBox207
        '
        Me.TextBox207.Location = New System.Drawing.Point(307, 618)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(30, 20)
        Me.TextBox207.TabIndex = 3
        Me.TextBox207.Text = "0"
        '
        'TextBox208
        '
        Me.TextBox208.Location = New System.Drawing.Point(171, 561)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(30, 20)
        Me.TextBox208.TabIndex = 9
        Me.TextBox208.Text = "0"
        '
        'TextBox209
        '
        Me.TextBox209.Location = New System.Drawing.Point(387, 39)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(30, 20)
        Me.TextBox209.TabIndex = 10
        Me.TextBox209.Text = "90"
        '
        'TextBox210
        '
        Me.TextBox210.Location = New System.Drawing.Point(281, 371)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(30, 20)
        Me.TextBox210.TabIndex = 0
        Me.TextBox210.Text = "100"
        '
        'TextBox211
        '
        Me.TextBox211.Location = New System.Drawing.Point(170, 192)
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(30, 20)
        Me.TextBox211.TabIndex = 1
        Me.TextBox211.Text = "150"
        '
        'PictureBox22
        '
        Me.PictureBox22.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox22.Image = My.Resources.Resources.PIC0011
        Me.PictureBox22.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox22.TabIndex = 0
        Me.PictureBox22.TabStop = False
        '
        'Button26
        '
        Me.Button26.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button26.Location = New System.Drawing.Point(602, 654)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(75, 23)
        Me.Button26.TabIndex = 12
        Me.Button26.Text = My.MySettings.Default.Create
        Me.Button26.UseVisualStyleBackColor = True
        '
        'TabPage24
        '
        Me.TabPage24.Location = New System.Drawing.Point(4, 40)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(685, 685)
        Me.TabPage24.TabIndex = 11
        Me.TabPage24.Text = "Násypka"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.TextBox212)
        Me.TabPage12.Controls.Add(Me.TextBox215)
        Me.TabPage12.Controls.Add(Me.TextBox214)
        Me.TabPage12.Controls.Add(Me.TextBox213)
        Me.TabPage12.Controls.Add(Me.TextBox219)
        Me.TabPage12.Controls.Add(Me.TextBox218)
        Me.TabPage12.Controls.Add(Me.TextBox217)
        Me.TabPage12.Controls.Add(Me.TextBox216)
        Me.TabPage12.Controls.Add(Me.TextBox223)
        Me.TabPage12.Controls.Add(Me.PictureBox23)
        Me.TabPage12.Controls.Add(Me.Button27)
        Me.TabPage12.Location = New System.Drawing.Point(4, 40)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(685, 692)
        Me.TabPage12.TabIndex = 12
        Me.TabPage12.Text = "Násypka"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TextBox212
        '
        Me.TextBox212.Location = New System.Drawing.Point(239, 13)
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(30, 20)
        Me.TextBox212.TabIndex = 0
        Me.TextBox212.Text = "30"
        '
        'TextBox215
        '
        Me.TextBox215.Location = New System.Drawing.Point(491, -235)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(30, 20)
        Me.TextBox215.TabIndex = 0
        Me.TextBox215.Text = "100"
        '
        'TextBox214
        '
        Me.TextBox214.Location = New System.Drawing.Point(462, 117)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(30, 20)
        Me.TextBox214.TabIndex = 0
        Me.TextBox214.Text = "50"
        '
        'TextBox213
        '
        Me.TextBox213.Location = New System.Drawing.Point(350, 28)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(30, 20)
        Me.TextBox213.TabIndex = 0
        Me.TextBox213.Text = "30"
        '
        'TextBox219
        '
        Me.TextBox219.Location = New System.Drawing.Point(260, 612)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(30, 20)
        Me.TextBox219.TabIndex = 0
        Me.TextBox219.Text = "1"
        '
        'TextBox218
        '
        Me.TextBox218.Location = New System.Drawing.Point(209, 488)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(30, 20)
        Me.TextBox218.TabIndex = 0
        Me.TextBox218.Text = "1"
        '
        'TextBox217
        '
        Me.TextBox217.Location = New System.Drawing.Point(199, 562)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(30, 20)
        Me.TextBox217.TabIndex = 0
        Me.TextBox217.Text = "45"
        '
        'TextBox216
        '
        Me.TextBox216.Location = New System.Drawing.Point(462, 259)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(30, 20)
        Me.TextBox216.TabIndex = 0
        Me.TextBox216.Text = "100"
        '
        'TextBox223
        '
        Me.TextBox223.Location = New System.Drawing.Point(321, 380)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(30, 20)
        Me.TextBox223.TabIndex = 0
        Me.TextBox223.Text = "100"
        '
        'PictureBox23
        '
        Me.PictureBox23.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox23.TabIndex = 0
        Me.PictureBox23.TabStop = False
        '
        'Button27
        '
        Me.Button27.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button27.Location = New System.Drawing.Point(602, 654)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(75, 23)
        Me.Button27.TabIndex = 12
        Me.Button27.Text = My.MySettings.Default.Create
        Me.Button27.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.TextBox109)
        Me.TabPage11.Controls.Add(Me.TextBox108)
        Me.TabPage11.Controls.Add(Me.TextBox107)
        Me.TabPage11.Controls.Add(Me.TextBox106)
        Me.TabPage11.Controls.Add(Me.TextBox105)
        Me.TabPage11.Controls.Add(Me.TextBox104)
        Me.TabPage11.Controls.Add(Me.TextBox103)
        Me.TabPage11.Controls.Add(Me.TextBox102)
        Me.TabPage11.Controls.Add(Me.TextBox101)
        Me.TabPage11.Controls.Add(Me.TextBox100)
        Me.TabPage11.Controls.Add(Me.TextBox99)
        Me.TabPage11.Controls.Add(Me.TextBox93)
        Me.TabPage11.Controls.Add(Me.TextBox89)
        Me.TabPage11.Controls.Add(Me.PictureBox11)
        Me.TabPage11.Controls.Add(Me.Button14)
        Me.TabPage11.Location = New System.Drawing.Point(4, 40)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(685, 692)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Válec - Obdélník"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(257, 105)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(30, 20)
        Me.TextBox109.TabIndex = 13
        Me.TextBox109.Text = "75"
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(334, 388)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(30, 20)
        Me.TextBox108.TabIndex = 5
        Me.TextBox108.Text = "60"
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(336, 418)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(30, 20)
        Me.TextBox107.TabIndex = 7
        Me.TextBox107.Text = "1"
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(408, 356)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(30, 20)
        Me.TextBox106.TabIndex = 4
        Me.TextBox106.Text = "50"
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(439, 445)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(30, 20)
        Me.TextBox105.TabIndex = 8
        Me.TextBox105.Text = "25"
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(487, 456)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(30, 20)
        Me.TextBox104.TabIndex = 11
        Me.TextBox104.Text = "0"
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(387, 558)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(30, 20)
        Me.TextBox103.TabIndex = 6
        Me.TextBox103.Text = "100"
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(363, 610)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(30, 20)
        Me.TextBox102.TabIndex = 2
        Me.TextBox102.Text = "1"
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(307, 618)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(30, 20)
        Me.TextBox101.TabIndex = 3
        Me.TextBox101.Text = "0"
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(171, 561)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(30, 20)
        Me.TextBox100.TabIndex = 9
        Me.TextBox100.Text = "0"
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(387, 39)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(30, 20)
        Me.TextBox99.TabIndex = 10
        Me.TextBox99.Text = "90"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(281, 371)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(30, 20)
        Me.TextBox93.TabIndex = 0
        Me.TextBox93.Text = "100"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(170, 192)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(30, 20)
        Me.TextBox89.TabIndex = 1
        Me.TextBox89.Text = "150"
        '
        'PictureBox11
        '
        Me.PictureBox11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox11.Image = My.Resources.Resources.PIC0011
        Me.PictureBox11.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox11.TabIndex = 0
        Me.PictureBox11.TabStop = False
        '
        'Button14
        '
        Me.Button14.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button14.Location = New System.Drawing.Point(602, 654)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 12
        Me.Button14.Text = My.MySettings.Default.Create
        Me.Button14.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Label17)
        Me.TabPage10.Controls.Add(Me.Label16)
        Me.TabPage10.Controls.Add(Me.Label15)
        Me.TabPage10.Controls.Add(Me.TextBox98)
        Me.TabPage10.Controls.Add(Me.TextBox97)
        Me.TabPage10.Controls.Add(Me.TextBox96)
        Me.TabPage10.Controls.Add(Me.TextBox95)
        Me.TabPage10.Controls.Add(Me.TextBox94)
        Me.TabPage10.Controls.Add(Me.TextBox92)
        Me.TabPage10.Controls.Add(Me.TextBox91)
        Me.TabPage10.Controls.Add(Me.TextBox90)
        Me.TabPage10.Controls.Add(Me.TextBox88)
        Me.TabPage10.Controls.Add(Me.TextBox87)
        Me.TabPage10.Controls.Add(Me.TextBox86)
        Me.TabPage10.Controls.Add(Me.TextBox85)
        Me.TabPage10.Controls.Add(Me.PictureBox10)
        Me.TabPage10.Controls.Add(Me.Button13)
        Me.TabPage10.Location = New System.Drawing.Point(4, 40)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(685, 692)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Válcová roura Y"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(597, 259)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 13)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "Zadní trubka"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(71, 202)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(73, 13)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Přední trubka"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(446, 598)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 13)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Dolní trubka"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(480, 163)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(30, 20)
        Me.TextBox98.TabIndex = 11
        Me.TextBox98.Text = "60"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(220, 148)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(30, 20)
        Me.TextBox97.TabIndex = 7
        Me.TextBox97.Text = "60"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(155, 421)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(30, 20)
        Me.TextBox96.TabIndex = 6
        Me.TextBox96.Text = "0"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(87, 383)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(30, 20)
        Me.TextBox95.TabIndex = 5
        Me.TextBox95.Text = "1"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(409, 214)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(30, 20)
        Me.TextBox94.TabIndex = 8
        Me.TextBox94.Text = "50"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(636, 524)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(30, 20)
        Me.TextBox92.TabIndex = 3
        Me.TextBox92.Text = "0"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(635, 469)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(30, 20)
        Me.TextBox91.TabIndex = 2
        Me.TextBox91.Text = "1"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(302, 222)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(30, 20)
        Me.TextBox90.TabIndex = 4
        Me.TextBox90.Text = "50"
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(317, 8)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(30, 20)
        Me.TextBox88.TabIndex = 10
        Me.TextBox88.Text = "0"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(392, 26)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(30, 20)
        Me.TextBox87.TabIndex = 9
        Me.TextBox87.Text = "1"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(221, 481)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(30, 20)
        Me.TextBox86.TabIndex = 1
        Me.TextBox86.Text = "200"
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(340, 614)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(30, 20)
        Me.TextBox85.TabIndex = 0
        Me.TextBox85.Text = "100"
        '
        'PictureBox10
        '
        Me.PictureBox10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox10.Image = My.Resources.Resources.PIC0010
        Me.PictureBox10.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 0
        Me.PictureBox10.TabStop = False
        '
        'Button13
        '
        Me.Button13.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button13.Location = New System.Drawing.Point(604, 654)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = My.MySettings.Default.Create
        Me.Button13.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.TextBox81)
        Me.TabPage9.Controls.Add(Me.TextBox80)
        Me.TabPage9.Controls.Add(Me.TextBox79)
        Me.TabPage9.Controls.Add(Me.PictureBox9)
        Me.TabPage9.Controls.Add(Me.Button9)
        Me.TabPage9.Location = New System.Drawing.Point(4, 40)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(685, 692)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Kompenzátor"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(578, 67)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(30, 20)
        Me.TextBox81.TabIndex = 8
        Me.TextBox81.Text = "30"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(564, 428)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(30, 20)
        Me.TextBox80.TabIndex = 7
        Me.TextBox80.Text = "100"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(300, 428)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(30, 20)
        Me.TextBox79.TabIndex = 6
        Me.TextBox79.Text = "50"
        '
        'PictureBox9
        '
        Me.PictureBox9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox9.Image = My.Resources.Resources.PIC0009
        Me.PictureBox9.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 0
        Me.PictureBox9.TabStop = False
        '
        'Button9
        '
        Me.Button9.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button9.Location = New System.Drawing.Point(604, 656)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 12
        Me.Button9.Text = My.MySettings.Default.Create
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label9)
        Me.TabPage8.Controls.Add(Me.Label8)
        Me.TabPage8.Controls.Add(Me.TextBox78)
        Me.TabPage8.Controls.Add(Me.TextBox77)
        Me.TabPage8.Controls.Add(Me.TextBox76)
        Me.TabPage8.Controls.Add(Me.TextBox75)
        Me.TabPage8.Controls.Add(Me.TextBox74)
        Me.TabPage8.Controls.Add(Me.TextBox73)
        Me.TabPage8.Controls.Add(Me.PictureBox8)
        Me.TabPage8.Controls.Add(Me.Button8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 40)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(685, 692)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Koleno"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(519, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Šířka mezery"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(505, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 13)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Počet segmentů"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(258, 617)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(30, 20)
        Me.TextBox78.TabIndex = 3
        Me.TextBox78.Text = "150"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(595, 64)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(30, 20)
        Me.TextBox77.TabIndex = 5
        Me.TextBox77.Text = "1"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(595, 28)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(30, 20)
        Me.TextBox76.TabIndex = 4
        Me.TextBox76.Text = "5"
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(468, 177)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(30, 20)
        Me.TextBox75.TabIndex = 2
        Me.TextBox75.Text = "90"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(45, 177)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(30, 20)
        Me.TextBox74.TabIndex = 1
        Me.TextBox74.Text = "50"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(493, 585)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(30, 20)
        Me.TextBox73.TabIndex = 0
        Me.TextBox73.Text = "100"
        '
        'PictureBox8
        '
        Me.PictureBox8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox8.Image = My.Resources.Resources.PIC0008
        Me.PictureBox8.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 30
        Me.PictureBox8.TabStop = False
        '
        'Button8
        '
        Me.Button8.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button8.Location = New System.Drawing.Point(604, 656)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 6
        Me.Button8.Text = My.MySettings.Default.Create
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.TextBox72)
        Me.TabPage7.Controls.Add(Me.TextBox71)
        Me.TabPage7.Controls.Add(Me.TextBox70)
        Me.TabPage7.Controls.Add(Me.TextBox69)
        Me.TabPage7.Controls.Add(Me.TextBox68)
        Me.TabPage7.Controls.Add(Me.TextBox67)
        Me.TabPage7.Controls.Add(Me.TextBox66)
        Me.TabPage7.Controls.Add(Me.TextBox65)
        Me.TabPage7.Controls.Add(Me.TextBox64)
        Me.TabPage7.Controls.Add(Me.TextBox63)
        Me.TabPage7.Controls.Add(Me.TextBox62)
        Me.TabPage7.Controls.Add(Me.TextBox61)
        Me.TabPage7.Controls.Add(Me.TextBox60)
        Me.TabPage7.Controls.Add(Me.TextBox59)
        Me.TabPage7.Controls.Add(Me.PictureBox7)
        Me.TabPage7.Controls.Add(Me.Button5)
        Me.TabPage7.Location = New System.Drawing.Point(4, 40)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(685, 692)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Obdélník - Obdélník"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(209, 246)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(30, 20)
        Me.TextBox72.TabIndex = 23
        Me.TextBox72.Text = "1"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(235, 587)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(30, 20)
        Me.TextBox71.TabIndex = 22
        Me.TextBox71.Text = "100"
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(168, 416)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(30, 20)
        Me.TextBox70.TabIndex = 21
        Me.TextBox70.Text = "50"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(133, 178)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(30, 20)
        Me.TextBox69.TabIndex = 20
        Me.TextBox69.Text = "200"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(162, 129)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(30, 20)
        Me.TextBox68.TabIndex = 19
        Me.TextBox68.Text = "100"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(507, 447)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(30, 20)
        Me.TextBox67.TabIndex = 18
        Me.TextBox67.Text = "30"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(485, 527)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(30, 20)
        Me.TextBox66.TabIndex = 17
        Me.TextBox66.Text = "0"
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(429, 510)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(30, 20)
        Me.TextBox65.TabIndex = 16
        Me.TextBox65.Text = "15"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(412, 442)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(30, 20)
        Me.TextBox64.TabIndex = 15
        Me.TextBox64.Text = "1"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(173, 449)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(30, 20)
        Me.TextBox63.TabIndex = 14
        Me.TextBox63.Text = "0"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(198, 533)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(30, 20)
        Me.TextBox62.TabIndex = 13
        Me.TextBox62.Text = "50"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(440, 254)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(30, 20)
        Me.TextBox61.TabIndex = 12
        Me.TextBox61.Text = "150"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(486, 78)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(30, 20)
        Me.TextBox60.TabIndex = 11
        Me.TextBox60.Text = "40"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(384, 33)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(30, 20)
        Me.TextBox59.TabIndex = 10
        Me.TextBox59.Text = "90"
        '
        'PictureBox7
        '
        Me.PictureBox7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox7.Image = My.Resources.Resources.PIC0007
        Me.PictureBox7.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 24
        Me.PictureBox7.TabStop = False
        '
        'Button5
        '
        Me.Button5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button5.Location = New System.Drawing.Point(604, 656)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = My.MySettings.Default.Create
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TextBox40)
        Me.TabPage6.Controls.Add(Me.TextBox58)
        Me.TabPage6.Controls.Add(Me.TextBox57)
        Me.TabPage6.Controls.Add(Me.TextBox56)
        Me.TabPage6.Controls.Add(Me.TextBox55)
        Me.TabPage6.Controls.Add(Me.TextBox54)
        Me.TabPage6.Controls.Add(Me.TextBox53)
        Me.TabPage6.Controls.Add(Me.TextBox52)
        Me.TabPage6.Controls.Add(Me.TextBox51)
        Me.TabPage6.Controls.Add(Me.TextBox50)
        Me.TabPage6.Controls.Add(Me.TextBox49)
        Me.TabPage6.Controls.Add(Me.TextBox48)
        Me.TabPage6.Controls.Add(Me.TextBox47)
        Me.TabPage6.Controls.Add(Me.PictureBox6)
        Me.TabPage6.Controls.Add(Me.Button1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 40)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(685, 692)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Obdélník - Válec"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(187, 357)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(30, 20)
        Me.TextBox40.TabIndex = 6
        Me.TextBox40.Text = "200"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(12, 147)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(30, 20)
        Me.TextBox58.TabIndex = 2
        Me.TextBox58.Text = "300"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(149, 614)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(30, 20)
        Me.TextBox57.TabIndex = 0
        Me.TextBox57.Text = "150"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(12, 509)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(30, 20)
        Me.TextBox56.TabIndex = 1
        Me.TextBox56.Text = "100"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(11, 599)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(30, 20)
        Me.TextBox55.TabIndex = 9
        Me.TextBox55.Text = "0"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(88, 263)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(30, 20)
        Me.TextBox54.TabIndex = 4
        Me.TextBox54.Text = "75"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(87, 205)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(30, 20)
        Me.TextBox53.TabIndex = 3
        Me.TextBox53.Text = "1"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(370, 214)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(30, 20)
        Me.TextBox52.TabIndex = 5
        Me.TextBox52.Text = "50"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(640, 186)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(30, 20)
        Me.TextBox51.TabIndex = 8
        Me.TextBox51.Text = "0"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(638, 126)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(30, 20)
        Me.TextBox50.TabIndex = 7
        Me.TextBox50.Text = "1"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(295, 445)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(30, 20)
        Me.TextBox49.TabIndex = 11
        Me.TextBox49.Text = "0"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(223, 19)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(30, 20)
        Me.TextBox48.TabIndex = 12
        Me.TextBox48.Text = "90"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(40, 108)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(30, 20)
        Me.TextBox47.TabIndex = 10
        Me.TextBox47.Text = "0"
        '
        'PictureBox6
        '
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox6.Image = My.Resources.Resources.PIC0006
        Me.PictureBox6.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'Button1
        '
        Me.Button1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button1.Location = New System.Drawing.Point(604, 656)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = My.MySettings.Default.Create
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button7)
        Me.TabPage5.Controls.Add(Me.TextBox19)
        Me.TabPage5.Controls.Add(Me.TextBox36)
        Me.TabPage5.Controls.Add(Me.TextBox37)
        Me.TabPage5.Controls.Add(Me.TextBox38)
        Me.TabPage5.Controls.Add(Me.TextBox39)
        Me.TabPage5.Controls.Add(Me.TextBox41)
        Me.TabPage5.Controls.Add(Me.TextBox42)
        Me.TabPage5.Controls.Add(Me.TextBox43)
        Me.TabPage5.Controls.Add(Me.TextBox44)
        Me.TabPage5.Controls.Add(Me.TextBox45)
        Me.TabPage5.Controls.Add(Me.TextBox46)
        Me.TabPage5.Controls.Add(Me.PictureBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 40)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(685, 692)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Válec - Válec"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button7.Location = New System.Drawing.Point(604, 656)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 24
        Me.Button7.Text = My.MySettings.Default.Create
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(201, 237)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(30, 20)
        Me.TextBox19.TabIndex = 15
        Me.TextBox19.Text = "1"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(41, 125)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(30, 20)
        Me.TextBox36.TabIndex = 22
        Me.TextBox36.Text = "100"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(54, 553)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(30, 20)
        Me.TextBox37.TabIndex = 23
        Me.TextBox37.Text = "0"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(162, 315)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(30, 20)
        Me.TextBox38.TabIndex = 12
        Me.TextBox38.Text = "100"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(464, 413)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(30, 20)
        Me.TextBox39.TabIndex = 21
        Me.TextBox39.Text = "0"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(234, 65)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(30, 20)
        Me.TextBox41.TabIndex = 20
        Me.TextBox41.Text = "90"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(468, 164)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(30, 20)
        Me.TextBox42.TabIndex = 16
        Me.TextBox42.Text = "40"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(645, 104)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(30, 20)
        Me.TextBox43.TabIndex = 18
        Me.TextBox43.Text = "1"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(649, 148)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(30, 20)
        Me.TextBox44.TabIndex = 19
        Me.TextBox44.Text = "0"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(219, 350)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(30, 20)
        Me.TextBox45.TabIndex = 17
        Me.TextBox45.Text = "100"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(5, 193)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(30, 20)
        Me.TextBox46.TabIndex = 14
        Me.TextBox46.Text = "150"
        '
        'PictureBox5
        '
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox5.Image = My.Resources.Resources.PIC0005
        Me.PictureBox5.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button6)
        Me.TabPage4.Controls.Add(Me.TextBox18)
        Me.TabPage4.Controls.Add(Me.TextBox35)
        Me.TabPage4.Controls.Add(Me.TextBox34)
        Me.TabPage4.Controls.Add(Me.TextBox33)
        Me.TabPage4.Controls.Add(Me.TextBox32)
        Me.TabPage4.Controls.Add(Me.TextBox31)
        Me.TabPage4.Controls.Add(Me.TextBox30)
        Me.TabPage4.Controls.Add(Me.TextBox29)
        Me.TabPage4.Controls.Add(Me.TextBox26)
        Me.TabPage4.Controls.Add(Me.TextBox21)
        Me.TabPage4.Controls.Add(Me.TextBox20)
        Me.TabPage4.Controls.Add(Me.TextBox16)
        Me.TabPage4.Controls.Add(Me.PictureBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 40)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(685, 692)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Kužel - Válec"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button6.Location = New System.Drawing.Point(604, 656)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 12
        Me.Button6.Text = My.MySettings.Default.Create
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(184, 235)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(30, 20)
        Me.TextBox18.TabIndex = 3
        Me.TextBox18.Text = "1"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(42, 118)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(30, 20)
        Me.TextBox35.TabIndex = 10
        Me.TextBox35.Text = "100"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(12, 574)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(30, 20)
        Me.TextBox34.TabIndex = 11
        Me.TextBox34.Text = "0"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(149, 313)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(30, 20)
        Me.TextBox33.TabIndex = 0
        Me.TextBox33.Text = "100"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(455, 413)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(30, 20)
        Me.TextBox32.TabIndex = 9
        Me.TextBox32.Text = "0"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(122, 60)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(30, 20)
        Me.TextBox31.TabIndex = 1
        Me.TextBox31.Text = "50"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(235, 58)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(30, 20)
        Me.TextBox30.TabIndex = 8
        Me.TextBox30.Text = "90"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(469, 157)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(30, 20)
        Me.TextBox29.TabIndex = 4
        Me.TextBox29.Text = "40"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(646, 97)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(30, 20)
        Me.TextBox26.TabIndex = 6
        Me.TextBox26.Text = "1"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(650, 141)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(30, 20)
        Me.TextBox21.TabIndex = 7
        Me.TextBox21.Text = "0"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(220, 343)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(30, 20)
        Me.TextBox20.TabIndex = 5
        Me.TextBox20.Text = "100"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(6, 186)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(30, 20)
        Me.TextBox16.TabIndex = 2
        Me.TextBox16.Text = "150"
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox4.Image = My.Resources.Resources.PIC0004
        Me.PictureBox4.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Me.TextBox25)
        Me.TabPage3.Controls.Add(Me.TextBox24)
        Me.TabPage3.Controls.Add(Me.TextBox23)
        Me.TabPage3.Controls.Add(Me.TextBox22)
        Me.TabPage3.Controls.Add(Me.TextBox17)
        Me.TabPage3.Controls.Add(Me.TextBox15)
        Me.TabPage3.Controls.Add(Me.PictureBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 40)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(685, 692)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Kužel - zkosený"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button4.Location = New System.Drawing.Point(604, 656)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 13
        Me.Button4.Text = My.MySettings.Default.Create
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(477, 419)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(30, 20)
        Me.TextBox25.TabIndex = 11
        Me.TextBox25.Text = "0"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(502, 448)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(30, 20)
        Me.TextBox24.TabIndex = 10
        Me.TextBox24.Text = "50"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(365, 301)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(30, 20)
        Me.TextBox23.TabIndex = 9
        Me.TextBox23.Text = "1"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(275, 331)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(30, 20)
        Me.TextBox22.TabIndex = 8
        Me.TextBox22.Text = "0"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(151, 479)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(30, 20)
        Me.TextBox17.TabIndex = 3
        Me.TextBox17.Text = "100"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(493, 126)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(30, 20)
        Me.TextBox15.TabIndex = 1
        Me.TextBox15.Text = "150"
        '
        'PictureBox3
        '
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox3.Image = My.Resources.Resources.PIC0003
        Me.PictureBox3.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.TextBox14)
        Me.TabPage2.Controls.Add(Me.TextBox13)
        Me.TabPage2.Controls.Add(Me.TextBox12)
        Me.TabPage2.Controls.Add(Me.TextBox11)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 40)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(685, 692)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Cone - indirect"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button3.Location = New System.Drawing.Point(604, 656)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = My.MySettings.Default.Create
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(378, 619)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(30, 20)
        Me.TextBox14.TabIndex = 4
        Me.TextBox14.Text = "1"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(494, 454)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(30, 20)
        Me.TextBox13.TabIndex = 3
        Me.TextBox13.Text = "50"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(162, 454)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(30, 20)
        Me.TextBox12.TabIndex = 2
        Me.TextBox12.Text = "100"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(494, 125)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(30, 20)
        Me.TextBox11.TabIndex = 1
        Me.TextBox11.Text = "150"
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox2.Image = My.Resources.Resources.PIC0002
        Me.PictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button10)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.TextBox9)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 40)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(685, 692)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Rectangle - Circle"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button10.Location = New System.Drawing.Point(523, 656)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 12
        Me.Button10.Text = My.MySettings.Default.Create
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        '
        'Button2
        '
        Me.Button2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Create", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button2.Location = New System.Drawing.Point(604, 656)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = My.MySettings.Default.Create
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(379, 13)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(30, 20)
        Me.TextBox9.TabIndex = 0
        Me.TextBox9.Text = "1"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(359, 347)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(30, 20)
        Me.TextBox7.TabIndex = 4
        Me.TextBox7.Text = "0"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(513, 477)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(30, 20)
        Me.TextBox6.TabIndex = 6
        Me.TextBox6.Text = "10"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(335, 316)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(30, 20)
        Me.TextBox5.TabIndex = 3
        Me.TextBox5.Text = "10"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(360, 228)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(30, 20)
        Me.TextBox4.TabIndex = 2
        Me.TextBox4.Text = "90"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(315, 611)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(30, 20)
        Me.TextBox3.TabIndex = 7
        Me.TextBox3.Text = "10"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(486, 423)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(30, 20)
        Me.TextBox2.TabIndex = 5
        Me.TextBox2.Text = "0"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(493, 156)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(30, 20)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "10"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = My.Resources.Resources.PIC0001
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(679, 640)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TabControl1.Location = New System.Drawing.Point(251, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(693, 736)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.Text = "Cone - direct"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CloseAfterFinish", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.Location = New System.Drawing.Point(6, 371)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(134, 17)
        Me.CheckBox2.TabIndex = 36
        Me.CheckBox2.Text = My.MySettings.Default.CloseAfterFinish
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.TextBox27)
        Me.GroupBox2.Controls.Add(Me.TextBox28)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.TextBox84)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "FilenameTemplate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 226)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(239, 139)
        Me.GroupBox2.TabIndex = 35
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = My.MySettings.Default.FilenameTemplate
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CounterPrefix", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label12.Location = New System.Drawing.Point(7, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = My.MySettings.Default.CounterPrefix
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CounterSuffix", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label13.Location = New System.Drawing.Point(15, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 13)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = My.MySettings.Default.CounterSuffix
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox27
        '
        Me.TextBox27.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "FileNamePrefix", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox27.Location = New System.Drawing.Point(115, 19)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(100, 20)
        Me.TextBox27.TabIndex = 21
        Me.TextBox27.Text = My.MySettings.Default.FileNamePrefix
        '
        'TextBox28
        '
        Me.TextBox28.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "FileNameSuffix", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox28.Location = New System.Drawing.Point(115, 45)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(100, 20)
        Me.TextBox28.TabIndex = 22
        Me.TextBox28.Text = My.MySettings.Default.FileNameSuffix
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "UseCounter", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Location = New System.Drawing.Point(9, 73)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox1.TabIndex = 23
        Me.CheckBox1.Text = My.MySettings.Default.UseCounter
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox84
        '
        Me.TextBox84.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "FileNameCunter", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox84.Location = New System.Drawing.Point(115, 71)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(28, 20)
        Me.TextBox84.TabIndex = 24
        Me.TextBox84.Text = My.MySettings.Default.FileNameCunter
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "FileNamePreview", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label7.Location = New System.Drawing.Point(6, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = My.MySettings.Default.FileNamePreview
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CounterLenght", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label5.Location = New System.Drawing.Point(149, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = My.MySettings.Default.CounterLenght
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(63, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "PLECHOVY_DIL-01-A"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBox10)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox82)
        Me.GroupBox1.Controls.Add(Me.TextBox83)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SheetMetalStyleSetting", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 53)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(239, 167)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = My.MySettings.Default.SheetMetalStyleSetting
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Thickness", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label2.Location = New System.Drawing.Point(60, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = My.MySettings.Default.Thickness
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(115, 19)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "KFactor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label3.Location = New System.Drawing.Point(62, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = My.MySettings.Default.KFactor
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox10
        '
        Me.TextBox10.Enabled = False
        Me.TextBox10.Location = New System.Drawing.Point(115, 71)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Material", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label4.Location = New System.Drawing.Point(65, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = My.MySettings.Default.Material
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(115, 123)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(118, 21)
        Me.ComboBox2.TabIndex = 9
        Me.ComboBox2.Text = "Vyberte... (Výchozí)"
        '
        'TextBox82
        '
        Me.TextBox82.Enabled = False
        Me.TextBox82.Location = New System.Drawing.Point(115, 97)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(100, 20)
        Me.TextBox82.TabIndex = 17
        '
        'TextBox83
        '
        Me.TextBox83.Enabled = False
        Me.TextBox83.Location = New System.Drawing.Point(115, 45)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(100, 20)
        Me.TextBox83.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Radius", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label10.Location = New System.Drawing.Point(32, 100)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = My.MySettings.Default.Radius
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "UnfoldMethod", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label11.Location = New System.Drawing.Point(29, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = My.MySettings.Default.UnfoldMethod
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button12
        '
        Me.Button12.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "About", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button12.Location = New System.Drawing.Point(87, 696)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 33
        Me.Button12.Text = My.MySettings.Default.About
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Help", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button11.Location = New System.Drawing.Point(6, 696)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 32
        Me.Button11.Text = My.MySettings.Default.Help
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SheetMetalStyle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label1.Location = New System.Drawing.Point(12, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = My.MySettings.Default.SheetMetalStyle
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(944, 736)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "MainTitle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(952, 763)
        Me.MinimumSize = New System.Drawing.Size(952, 763)
        Me.Name = "Form1"
        Me.Text = My.MySettings.Default.MainTitle
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage23.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox123 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox125 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox126 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox147 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox154 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox159 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox160 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox161 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox162 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox163 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox164 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox165 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox166 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox167 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox168 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox169 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox170 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox171 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox172 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox173 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox174 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox176 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox177 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox178 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox179 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox180 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox181 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox182 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox183 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox184 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox185 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox186 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox187 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox188 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox189 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox190 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox191 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox192 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox193 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox194 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox195 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox196 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox197 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox198 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents TabPage23 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox199 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox200 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox201 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox203 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox204 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox205 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox206 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox207 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox208 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox209 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox210 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox211 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox212 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox215 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox214 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox223 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
