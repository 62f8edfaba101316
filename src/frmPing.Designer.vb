<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPing
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPing))
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Evttmr = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GetScreenShot = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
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
        Me.TextBox178 = New System.Windows.Forms.TextBox()
        Me.TextBox179 = New System.Windows.Forms.TextBox()
        Me.TextBox180 = New System.Windows.Forms.TextBox()
        Me.TextBox181 = New System.Windows.Forms.TextBox()
        Me.TextBox182 = New System.Windows.Forms.TextBox()
        Me.TextBox183 = New System.Windows.Forms.TextBox()
        Me.TextBox184 = New System.Windows.Forms.TextBox()
        Me.TextBox185 = New System.Windows.Forms.TextBox()
        Me.TextBox186 = New System.Windows.Forms.TextBox()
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
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.SystemColors.Control
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Location = New System.Drawing.Point(706, 93)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox2.Size = New System.Drawing.Size(132, 480)
        Me.ListBox2.TabIndex = 2
        Me.ListBox2.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.Black
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.SystemColors.Info
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(49, 42)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox1.Size = New System.Drawing.Size(114, 482)
        Me.ListBox1.TabIndex = 6
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(169, 44)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(33, 13)
        Me.TextBox1.TabIndex = 8
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Black
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(169, 61)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(33, 13)
        Me.TextBox2.TabIndex = 9
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Black
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.Location = New System.Drawing.Point(169, 77)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(33, 13)
        Me.TextBox3.TabIndex = 10
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Black
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Black
        Me.TextBox4.Location = New System.Drawing.Point(169, 93)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(33, 13)
        Me.TextBox4.TabIndex = 11
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.Black
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.Black
        Me.TextBox5.Location = New System.Drawing.Point(169, 109)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(33, 13)
        Me.TextBox5.TabIndex = 15
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.Black
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Black
        Me.TextBox6.Location = New System.Drawing.Point(169, 125)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(33, 13)
        Me.TextBox6.TabIndex = 14
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.Black
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Black
        Me.TextBox7.Location = New System.Drawing.Point(169, 141)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(33, 13)
        Me.TextBox7.TabIndex = 13
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.Black
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Black
        Me.TextBox8.Location = New System.Drawing.Point(169, 157)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(33, 13)
        Me.TextBox8.TabIndex = 12
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.Black
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Black
        Me.TextBox9.Location = New System.Drawing.Point(169, 173)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(33, 13)
        Me.TextBox9.TabIndex = 19
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.Black
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.ForeColor = System.Drawing.Color.Black
        Me.TextBox10.Location = New System.Drawing.Point(169, 189)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(33, 13)
        Me.TextBox10.TabIndex = 18
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.Black
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.Black
        Me.TextBox11.Location = New System.Drawing.Point(169, 205)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(33, 13)
        Me.TextBox11.TabIndex = 17
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.Black
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.Black
        Me.TextBox12.Location = New System.Drawing.Point(169, 221)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(33, 13)
        Me.TextBox12.TabIndex = 16
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.Black
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.ForeColor = System.Drawing.Color.Black
        Me.TextBox13.Location = New System.Drawing.Point(169, 254)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(33, 13)
        Me.TextBox13.TabIndex = 23
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.Black
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.ForeColor = System.Drawing.Color.Black
        Me.TextBox14.Location = New System.Drawing.Point(169, 238)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(33, 13)
        Me.TextBox14.TabIndex = 22
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.Black
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.ForeColor = System.Drawing.Color.Black
        Me.TextBox15.Location = New System.Drawing.Point(169, 270)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(33, 13)
        Me.TextBox15.TabIndex = 21
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.Black
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.ForeColor = System.Drawing.Color.Black
        Me.TextBox16.Location = New System.Drawing.Point(169, 286)
        Me.TextBox16.Multiline = True
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(33, 13)
        Me.TextBox16.TabIndex = 20
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.Black
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.ForeColor = System.Drawing.Color.Black
        Me.TextBox17.Location = New System.Drawing.Point(169, 301)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(33, 13)
        Me.TextBox17.TabIndex = 39
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.Black
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.ForeColor = System.Drawing.Color.Black
        Me.TextBox18.Location = New System.Drawing.Point(169, 317)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(33, 13)
        Me.TextBox18.TabIndex = 38
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.Black
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.ForeColor = System.Drawing.Color.Black
        Me.TextBox19.Location = New System.Drawing.Point(169, 333)
        Me.TextBox19.Multiline = True
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(33, 13)
        Me.TextBox19.TabIndex = 37
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.Black
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.ForeColor = System.Drawing.Color.Black
        Me.TextBox20.Location = New System.Drawing.Point(169, 349)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(33, 13)
        Me.TextBox20.TabIndex = 36
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.Black
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.ForeColor = System.Drawing.Color.Black
        Me.TextBox21.Location = New System.Drawing.Point(169, 365)
        Me.TextBox21.Multiline = True
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(33, 13)
        Me.TextBox21.TabIndex = 35
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.Black
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.ForeColor = System.Drawing.Color.Black
        Me.TextBox22.Location = New System.Drawing.Point(169, 382)
        Me.TextBox22.Multiline = True
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(33, 13)
        Me.TextBox22.TabIndex = 34
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.Black
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.ForeColor = System.Drawing.Color.Black
        Me.TextBox23.Location = New System.Drawing.Point(169, 398)
        Me.TextBox23.Multiline = True
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(33, 13)
        Me.TextBox23.TabIndex = 33
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.Black
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.ForeColor = System.Drawing.Color.Black
        Me.TextBox24.Location = New System.Drawing.Point(169, 414)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(33, 13)
        Me.TextBox24.TabIndex = 32
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.Black
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.ForeColor = System.Drawing.Color.Black
        Me.TextBox25.Location = New System.Drawing.Point(169, 430)
        Me.TextBox25.Multiline = True
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(33, 13)
        Me.TextBox25.TabIndex = 31
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.Black
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.ForeColor = System.Drawing.Color.Black
        Me.TextBox26.Location = New System.Drawing.Point(169, 446)
        Me.TextBox26.Multiline = True
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(33, 13)
        Me.TextBox26.TabIndex = 30
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.Black
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.ForeColor = System.Drawing.Color.Black
        Me.TextBox27.Location = New System.Drawing.Point(169, 462)
        Me.TextBox27.Multiline = True
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(33, 13)
        Me.TextBox27.TabIndex = 29
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.Black
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.ForeColor = System.Drawing.Color.Black
        Me.TextBox28.Location = New System.Drawing.Point(169, 478)
        Me.TextBox28.Multiline = True
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(33, 13)
        Me.TextBox28.TabIndex = 28
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.Black
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.ForeColor = System.Drawing.Color.Black
        Me.TextBox29.Location = New System.Drawing.Point(169, 494)
        Me.TextBox29.Multiline = True
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(33, 13)
        Me.TextBox29.TabIndex = 27
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.Black
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.ForeColor = System.Drawing.Color.Black
        Me.TextBox30.Location = New System.Drawing.Point(169, 511)
        Me.TextBox30.Multiline = True
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(33, 13)
        Me.TextBox30.TabIndex = 26
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.Black
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.ForeColor = System.Drawing.Color.Black
        Me.TextBox31.Location = New System.Drawing.Point(208, 44)
        Me.TextBox31.Multiline = True
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(33, 13)
        Me.TextBox31.TabIndex = 25
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.Black
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.ForeColor = System.Drawing.Color.Black
        Me.TextBox32.Location = New System.Drawing.Point(208, 61)
        Me.TextBox32.Multiline = True
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(33, 13)
        Me.TextBox32.TabIndex = 24
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.Black
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.ForeColor = System.Drawing.Color.Black
        Me.TextBox33.Location = New System.Drawing.Point(208, 77)
        Me.TextBox33.Multiline = True
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(33, 13)
        Me.TextBox33.TabIndex = 55
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.Black
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.ForeColor = System.Drawing.Color.Black
        Me.TextBox34.Location = New System.Drawing.Point(208, 93)
        Me.TextBox34.Multiline = True
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(33, 13)
        Me.TextBox34.TabIndex = 54
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.Black
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.ForeColor = System.Drawing.Color.Black
        Me.TextBox35.Location = New System.Drawing.Point(208, 109)
        Me.TextBox35.Multiline = True
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(33, 13)
        Me.TextBox35.TabIndex = 53
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.Black
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.ForeColor = System.Drawing.Color.Black
        Me.TextBox36.Location = New System.Drawing.Point(208, 125)
        Me.TextBox36.Multiline = True
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(33, 13)
        Me.TextBox36.TabIndex = 52
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.Black
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.ForeColor = System.Drawing.Color.Black
        Me.TextBox37.Location = New System.Drawing.Point(208, 141)
        Me.TextBox37.Multiline = True
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(33, 13)
        Me.TextBox37.TabIndex = 51
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.Black
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.ForeColor = System.Drawing.Color.Black
        Me.TextBox38.Location = New System.Drawing.Point(208, 157)
        Me.TextBox38.Multiline = True
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(33, 13)
        Me.TextBox38.TabIndex = 50
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.Black
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.ForeColor = System.Drawing.Color.Black
        Me.TextBox39.Location = New System.Drawing.Point(208, 173)
        Me.TextBox39.Multiline = True
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(33, 13)
        Me.TextBox39.TabIndex = 49
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.Black
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.ForeColor = System.Drawing.Color.Black
        Me.TextBox40.Location = New System.Drawing.Point(208, 189)
        Me.TextBox40.Multiline = True
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(33, 13)
        Me.TextBox40.TabIndex = 48
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.Black
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.ForeColor = System.Drawing.Color.Black
        Me.TextBox41.Location = New System.Drawing.Point(208, 205)
        Me.TextBox41.Multiline = True
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(33, 13)
        Me.TextBox41.TabIndex = 75
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.Black
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.ForeColor = System.Drawing.Color.Black
        Me.TextBox42.Location = New System.Drawing.Point(208, 221)
        Me.TextBox42.Multiline = True
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(33, 13)
        Me.TextBox42.TabIndex = 74
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.Black
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.ForeColor = System.Drawing.Color.Black
        Me.TextBox43.Location = New System.Drawing.Point(208, 238)
        Me.TextBox43.Multiline = True
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(33, 13)
        Me.TextBox43.TabIndex = 73
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.Black
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.ForeColor = System.Drawing.Color.Black
        Me.TextBox44.Location = New System.Drawing.Point(208, 254)
        Me.TextBox44.Multiline = True
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(33, 13)
        Me.TextBox44.TabIndex = 72
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.Black
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.ForeColor = System.Drawing.Color.Black
        Me.TextBox45.Location = New System.Drawing.Point(208, 270)
        Me.TextBox45.Multiline = True
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(33, 13)
        Me.TextBox45.TabIndex = 71
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.Black
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.ForeColor = System.Drawing.Color.Black
        Me.TextBox46.Location = New System.Drawing.Point(208, 286)
        Me.TextBox46.Multiline = True
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(33, 13)
        Me.TextBox46.TabIndex = 70
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.Black
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.ForeColor = System.Drawing.Color.Black
        Me.TextBox47.Location = New System.Drawing.Point(208, 301)
        Me.TextBox47.Multiline = True
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(33, 13)
        Me.TextBox47.TabIndex = 69
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.Black
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.ForeColor = System.Drawing.Color.Black
        Me.TextBox48.Location = New System.Drawing.Point(208, 317)
        Me.TextBox48.Multiline = True
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(33, 13)
        Me.TextBox48.TabIndex = 68
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.Black
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.ForeColor = System.Drawing.Color.Black
        Me.TextBox49.Location = New System.Drawing.Point(208, 333)
        Me.TextBox49.Multiline = True
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(33, 13)
        Me.TextBox49.TabIndex = 67
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.Black
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.ForeColor = System.Drawing.Color.Black
        Me.TextBox50.Location = New System.Drawing.Point(208, 349)
        Me.TextBox50.Multiline = True
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(33, 13)
        Me.TextBox50.TabIndex = 66
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.Black
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.ForeColor = System.Drawing.Color.Black
        Me.TextBox51.Location = New System.Drawing.Point(208, 365)
        Me.TextBox51.Multiline = True
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(33, 13)
        Me.TextBox51.TabIndex = 65
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.Black
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.ForeColor = System.Drawing.Color.Black
        Me.TextBox52.Location = New System.Drawing.Point(208, 382)
        Me.TextBox52.Multiline = True
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(33, 13)
        Me.TextBox52.TabIndex = 64
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.Black
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.ForeColor = System.Drawing.Color.Black
        Me.TextBox53.Location = New System.Drawing.Point(208, 398)
        Me.TextBox53.Multiline = True
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(33, 13)
        Me.TextBox53.TabIndex = 63
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.Black
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.ForeColor = System.Drawing.Color.Black
        Me.TextBox54.Location = New System.Drawing.Point(208, 414)
        Me.TextBox54.Multiline = True
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        Me.TextBox54.Size = New System.Drawing.Size(33, 13)
        Me.TextBox54.TabIndex = 62
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.Black
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.ForeColor = System.Drawing.Color.Black
        Me.TextBox55.Location = New System.Drawing.Point(208, 430)
        Me.TextBox55.Multiline = True
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ReadOnly = True
        Me.TextBox55.Size = New System.Drawing.Size(33, 13)
        Me.TextBox55.TabIndex = 61
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.Black
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.ForeColor = System.Drawing.Color.Black
        Me.TextBox56.Location = New System.Drawing.Point(208, 446)
        Me.TextBox56.Multiline = True
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(33, 13)
        Me.TextBox56.TabIndex = 60
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.Black
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.ForeColor = System.Drawing.Color.Black
        Me.TextBox57.Location = New System.Drawing.Point(208, 462)
        Me.TextBox57.Multiline = True
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(33, 13)
        Me.TextBox57.TabIndex = 59
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.Black
        Me.TextBox58.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.ForeColor = System.Drawing.Color.Black
        Me.TextBox58.Location = New System.Drawing.Point(208, 478)
        Me.TextBox58.Multiline = True
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(33, 13)
        Me.TextBox58.TabIndex = 58
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.Color.Black
        Me.TextBox59.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.ForeColor = System.Drawing.Color.Black
        Me.TextBox59.Location = New System.Drawing.Point(208, 494)
        Me.TextBox59.Multiline = True
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.Size = New System.Drawing.Size(33, 13)
        Me.TextBox59.TabIndex = 57
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.Black
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.ForeColor = System.Drawing.Color.Black
        Me.TextBox60.Location = New System.Drawing.Point(208, 511)
        Me.TextBox60.Multiline = True
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(33, 13)
        Me.TextBox60.TabIndex = 56
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.Black
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.ForeColor = System.Drawing.Color.Black
        Me.TextBox61.Location = New System.Drawing.Point(10, 44)
        Me.TextBox61.Multiline = True
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(33, 13)
        Me.TextBox61.TabIndex = 105
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.Color.Black
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.ForeColor = System.Drawing.Color.Black
        Me.TextBox62.Location = New System.Drawing.Point(10, 61)
        Me.TextBox62.Multiline = True
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(33, 13)
        Me.TextBox62.TabIndex = 104
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.Black
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.ForeColor = System.Drawing.Color.Black
        Me.TextBox63.Location = New System.Drawing.Point(10, 77)
        Me.TextBox63.Multiline = True
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.ReadOnly = True
        Me.TextBox63.Size = New System.Drawing.Size(33, 13)
        Me.TextBox63.TabIndex = 103
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.Black
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.ForeColor = System.Drawing.Color.Black
        Me.TextBox64.Location = New System.Drawing.Point(10, 93)
        Me.TextBox64.Multiline = True
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(33, 13)
        Me.TextBox64.TabIndex = 102
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.Black
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.ForeColor = System.Drawing.Color.Black
        Me.TextBox65.Location = New System.Drawing.Point(10, 109)
        Me.TextBox65.Multiline = True
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.Size = New System.Drawing.Size(33, 13)
        Me.TextBox65.TabIndex = 101
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.Black
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.ForeColor = System.Drawing.Color.Black
        Me.TextBox66.Location = New System.Drawing.Point(10, 125)
        Me.TextBox66.Multiline = True
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.ReadOnly = True
        Me.TextBox66.Size = New System.Drawing.Size(33, 13)
        Me.TextBox66.TabIndex = 100
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.Black
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.ForeColor = System.Drawing.Color.Black
        Me.TextBox67.Location = New System.Drawing.Point(10, 141)
        Me.TextBox67.Multiline = True
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.ReadOnly = True
        Me.TextBox67.Size = New System.Drawing.Size(33, 13)
        Me.TextBox67.TabIndex = 99
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.Black
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.ForeColor = System.Drawing.Color.Black
        Me.TextBox68.Location = New System.Drawing.Point(10, 157)
        Me.TextBox68.Multiline = True
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.ReadOnly = True
        Me.TextBox68.Size = New System.Drawing.Size(33, 13)
        Me.TextBox68.TabIndex = 98
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.Black
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.ForeColor = System.Drawing.Color.Black
        Me.TextBox69.Location = New System.Drawing.Point(10, 173)
        Me.TextBox69.Multiline = True
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.ReadOnly = True
        Me.TextBox69.Size = New System.Drawing.Size(33, 13)
        Me.TextBox69.TabIndex = 97
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.Black
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.ForeColor = System.Drawing.Color.Black
        Me.TextBox70.Location = New System.Drawing.Point(10, 189)
        Me.TextBox70.Multiline = True
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.ReadOnly = True
        Me.TextBox70.Size = New System.Drawing.Size(33, 13)
        Me.TextBox70.TabIndex = 96
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.Black
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.ForeColor = System.Drawing.Color.Black
        Me.TextBox71.Location = New System.Drawing.Point(10, 205)
        Me.TextBox71.Multiline = True
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.ReadOnly = True
        Me.TextBox71.Size = New System.Drawing.Size(33, 13)
        Me.TextBox71.TabIndex = 95
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.Black
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.ForeColor = System.Drawing.Color.Black
        Me.TextBox72.Location = New System.Drawing.Point(10, 221)
        Me.TextBox72.Multiline = True
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.ReadOnly = True
        Me.TextBox72.Size = New System.Drawing.Size(33, 13)
        Me.TextBox72.TabIndex = 94
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.Black
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.ForeColor = System.Drawing.Color.Black
        Me.TextBox73.Location = New System.Drawing.Point(10, 238)
        Me.TextBox73.Multiline = True
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.ReadOnly = True
        Me.TextBox73.Size = New System.Drawing.Size(33, 13)
        Me.TextBox73.TabIndex = 93
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.Black
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.ForeColor = System.Drawing.Color.Black
        Me.TextBox74.Location = New System.Drawing.Point(10, 254)
        Me.TextBox74.Multiline = True
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.ReadOnly = True
        Me.TextBox74.Size = New System.Drawing.Size(33, 13)
        Me.TextBox74.TabIndex = 92
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.Color.Black
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.ForeColor = System.Drawing.Color.Black
        Me.TextBox75.Location = New System.Drawing.Point(10, 270)
        Me.TextBox75.Multiline = True
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.ReadOnly = True
        Me.TextBox75.Size = New System.Drawing.Size(33, 13)
        Me.TextBox75.TabIndex = 91
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.Color.Black
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.ForeColor = System.Drawing.Color.Black
        Me.TextBox76.Location = New System.Drawing.Point(10, 286)
        Me.TextBox76.Multiline = True
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.Size = New System.Drawing.Size(33, 13)
        Me.TextBox76.TabIndex = 90
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.Color.Black
        Me.TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.ForeColor = System.Drawing.Color.Black
        Me.TextBox77.Location = New System.Drawing.Point(10, 301)
        Me.TextBox77.Multiline = True
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ReadOnly = True
        Me.TextBox77.Size = New System.Drawing.Size(33, 13)
        Me.TextBox77.TabIndex = 89
        Me.TextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.Color.Black
        Me.TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.ForeColor = System.Drawing.Color.Black
        Me.TextBox78.Location = New System.Drawing.Point(10, 317)
        Me.TextBox78.Multiline = True
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.ReadOnly = True
        Me.TextBox78.Size = New System.Drawing.Size(33, 13)
        Me.TextBox78.TabIndex = 88
        Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.Black
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.ForeColor = System.Drawing.Color.Black
        Me.TextBox79.Location = New System.Drawing.Point(10, 333)
        Me.TextBox79.Multiline = True
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.ReadOnly = True
        Me.TextBox79.Size = New System.Drawing.Size(33, 13)
        Me.TextBox79.TabIndex = 87
        Me.TextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.Black
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.ForeColor = System.Drawing.Color.Black
        Me.TextBox80.Location = New System.Drawing.Point(10, 349)
        Me.TextBox80.Multiline = True
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.ReadOnly = True
        Me.TextBox80.Size = New System.Drawing.Size(33, 13)
        Me.TextBox80.TabIndex = 86
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.Black
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox81.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.ForeColor = System.Drawing.Color.Black
        Me.TextBox81.Location = New System.Drawing.Point(10, 365)
        Me.TextBox81.Multiline = True
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.ReadOnly = True
        Me.TextBox81.Size = New System.Drawing.Size(33, 13)
        Me.TextBox81.TabIndex = 85
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.Black
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.ForeColor = System.Drawing.Color.Black
        Me.TextBox82.Location = New System.Drawing.Point(10, 382)
        Me.TextBox82.Multiline = True
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.ReadOnly = True
        Me.TextBox82.Size = New System.Drawing.Size(33, 13)
        Me.TextBox82.TabIndex = 84
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.Black
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.ForeColor = System.Drawing.Color.Black
        Me.TextBox83.Location = New System.Drawing.Point(10, 398)
        Me.TextBox83.Multiline = True
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.ReadOnly = True
        Me.TextBox83.Size = New System.Drawing.Size(33, 13)
        Me.TextBox83.TabIndex = 83
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.Black
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.ForeColor = System.Drawing.Color.Black
        Me.TextBox84.Location = New System.Drawing.Point(10, 414)
        Me.TextBox84.Multiline = True
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.ReadOnly = True
        Me.TextBox84.Size = New System.Drawing.Size(33, 13)
        Me.TextBox84.TabIndex = 82
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.Black
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85.ForeColor = System.Drawing.Color.Black
        Me.TextBox85.Location = New System.Drawing.Point(10, 430)
        Me.TextBox85.Multiline = True
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.ReadOnly = True
        Me.TextBox85.Size = New System.Drawing.Size(33, 13)
        Me.TextBox85.TabIndex = 81
        Me.TextBox85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.Black
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.ForeColor = System.Drawing.Color.Black
        Me.TextBox86.Location = New System.Drawing.Point(10, 446)
        Me.TextBox86.Multiline = True
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.Size = New System.Drawing.Size(33, 13)
        Me.TextBox86.TabIndex = 80
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.Black
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.ForeColor = System.Drawing.Color.Black
        Me.TextBox87.Location = New System.Drawing.Point(10, 462)
        Me.TextBox87.Multiline = True
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.ReadOnly = True
        Me.TextBox87.Size = New System.Drawing.Size(33, 13)
        Me.TextBox87.TabIndex = 79
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.Black
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox88.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.ForeColor = System.Drawing.Color.Black
        Me.TextBox88.Location = New System.Drawing.Point(10, 478)
        Me.TextBox88.Multiline = True
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.ReadOnly = True
        Me.TextBox88.Size = New System.Drawing.Size(33, 13)
        Me.TextBox88.TabIndex = 78
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.Black
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.ForeColor = System.Drawing.Color.Black
        Me.TextBox89.Location = New System.Drawing.Point(10, 494)
        Me.TextBox89.Multiline = True
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.ReadOnly = True
        Me.TextBox89.Size = New System.Drawing.Size(33, 13)
        Me.TextBox89.TabIndex = 77
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.Black
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox90.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.ForeColor = System.Drawing.Color.Black
        Me.TextBox90.Location = New System.Drawing.Point(10, 511)
        Me.TextBox90.Multiline = True
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.ReadOnly = True
        Me.TextBox90.Size = New System.Drawing.Size(33, 13)
        Me.TextBox90.TabIndex = 76
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(18, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 107
        Me.Label2.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(749, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 108
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.LightGreen
        Me.Label4.Location = New System.Drawing.Point(73, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 13)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "Common Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(727, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 13)
        Me.Label5.TabIndex = 110
        Me.Label5.Text = "Hostname/IP Address"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.LightGreen
        Me.Label6.Location = New System.Drawing.Point(174, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 111
        Me.Label6.Text = "Ping"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.LightGreen
        Me.Label7.Location = New System.Drawing.Point(208, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 112
        Me.Label7.Text = "Fail"
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.LightGreen
        Me.Label8.Location = New System.Drawing.Point(-2, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 17)
        Me.Label8.TabIndex = 113
        Me.Label8.Text = "Success (%)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer2
        '
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(24, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 114
        Me.Label9.Text = "Sec."
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(431, 257)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(75, 30)
        Me.ProgressBar1.TabIndex = 115
        '
        'Evttmr
        '
        Me.Evttmr.Interval = 900000
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(431, 205)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(75, 45)
        Me.GroupBox1.TabIndex = 120
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Running:"
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.flag_canada
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(431, 336)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 30)
        Me.Button5.TabIndex = 122
        Me.Button5.Text = "Exit"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.About__2
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(431, 292)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 38)
        Me.Button2.TabIndex = 121
        Me.Button2.Text = "About"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GetScreenShot
        '
        Me.GetScreenShot.Image = My.Resources.Resources.camera2
        Me.GetScreenShot.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.GetScreenShot.Location = New System.Drawing.Point(431, 160)
        Me.GetScreenShot.Name = "GetScreenShot"
        Me.GetScreenShot.Size = New System.Drawing.Size(75, 39)
        Me.GetScreenShot.TabIndex = 119
        Me.GetScreenShot.Text = "Screen  Shot"
        Me.GetScreenShot.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.GetScreenShot.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.Email__2_
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(431, 125)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 33)
        Me.Button4.TabIndex = 118
        Me.Button4.Text = "Email"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button3.Image = My.Resources.Resources.Icon08__41_
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button3.Location = New System.Drawing.Point(431, 81)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 42)
        Me.Button3.TabIndex = 117
        Me.Button3.Text = "Reset"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.flag_canada
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button1.Image = My.Resources.Resources.flag_canada
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(431, 46)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 32)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Start"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(595, 328)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 123
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.LightGreen
        Me.Label1.Location = New System.Drawing.Point(245, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 124
        Me.Label1.Text = "Time"
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.Black
        Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox91.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.ForeColor = System.Drawing.Color.Black
        Me.TextBox91.Location = New System.Drawing.Point(287, 205)
        Me.TextBox91.Multiline = True
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.ReadOnly = True
        Me.TextBox91.Size = New System.Drawing.Size(33, 13)
        Me.TextBox91.TabIndex = 184
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.Black
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.ForeColor = System.Drawing.Color.Black
        Me.TextBox92.Location = New System.Drawing.Point(287, 221)
        Me.TextBox92.Multiline = True
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.Size = New System.Drawing.Size(33, 13)
        Me.TextBox92.TabIndex = 183
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.Black
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox93.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.ForeColor = System.Drawing.Color.Black
        Me.TextBox93.Location = New System.Drawing.Point(287, 238)
        Me.TextBox93.Multiline = True
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.ReadOnly = True
        Me.TextBox93.Size = New System.Drawing.Size(33, 13)
        Me.TextBox93.TabIndex = 182
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.Black
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox94.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.ForeColor = System.Drawing.Color.Black
        Me.TextBox94.Location = New System.Drawing.Point(287, 254)
        Me.TextBox94.Multiline = True
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.ReadOnly = True
        Me.TextBox94.Size = New System.Drawing.Size(33, 13)
        Me.TextBox94.TabIndex = 181
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.Black
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox95.ForeColor = System.Drawing.Color.Black
        Me.TextBox95.Location = New System.Drawing.Point(287, 270)
        Me.TextBox95.Multiline = True
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(33, 13)
        Me.TextBox95.TabIndex = 180
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.Black
        Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox96.ForeColor = System.Drawing.Color.Black
        Me.TextBox96.Location = New System.Drawing.Point(287, 286)
        Me.TextBox96.Multiline = True
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.ReadOnly = True
        Me.TextBox96.Size = New System.Drawing.Size(33, 13)
        Me.TextBox96.TabIndex = 179
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.Black
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox97.ForeColor = System.Drawing.Color.Black
        Me.TextBox97.Location = New System.Drawing.Point(287, 301)
        Me.TextBox97.Multiline = True
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.ReadOnly = True
        Me.TextBox97.Size = New System.Drawing.Size(33, 13)
        Me.TextBox97.TabIndex = 178
        Me.TextBox97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.Black
        Me.TextBox98.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox98.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox98.ForeColor = System.Drawing.Color.Black
        Me.TextBox98.Location = New System.Drawing.Point(287, 317)
        Me.TextBox98.Multiline = True
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.ReadOnly = True
        Me.TextBox98.Size = New System.Drawing.Size(33, 13)
        Me.TextBox98.TabIndex = 177
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.Black
        Me.TextBox99.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox99.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox99.ForeColor = System.Drawing.Color.Black
        Me.TextBox99.Location = New System.Drawing.Point(287, 333)
        Me.TextBox99.Multiline = True
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.ReadOnly = True
        Me.TextBox99.Size = New System.Drawing.Size(33, 13)
        Me.TextBox99.TabIndex = 176
        Me.TextBox99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.Black
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.ForeColor = System.Drawing.Color.Black
        Me.TextBox100.Location = New System.Drawing.Point(287, 349)
        Me.TextBox100.Multiline = True
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.ReadOnly = True
        Me.TextBox100.Size = New System.Drawing.Size(33, 13)
        Me.TextBox100.TabIndex = 175
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.Black
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox101.ForeColor = System.Drawing.Color.Black
        Me.TextBox101.Location = New System.Drawing.Point(287, 365)
        Me.TextBox101.Multiline = True
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.ReadOnly = True
        Me.TextBox101.Size = New System.Drawing.Size(33, 13)
        Me.TextBox101.TabIndex = 174
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.Black
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.ForeColor = System.Drawing.Color.Black
        Me.TextBox102.Location = New System.Drawing.Point(287, 382)
        Me.TextBox102.Multiline = True
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Size = New System.Drawing.Size(33, 13)
        Me.TextBox102.TabIndex = 173
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.Black
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.ForeColor = System.Drawing.Color.Black
        Me.TextBox103.Location = New System.Drawing.Point(287, 398)
        Me.TextBox103.Multiline = True
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.ReadOnly = True
        Me.TextBox103.Size = New System.Drawing.Size(33, 13)
        Me.TextBox103.TabIndex = 172
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.Black
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox104.ForeColor = System.Drawing.Color.Black
        Me.TextBox104.Location = New System.Drawing.Point(287, 414)
        Me.TextBox104.Multiline = True
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.ReadOnly = True
        Me.TextBox104.Size = New System.Drawing.Size(33, 13)
        Me.TextBox104.TabIndex = 171
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.Black
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox105.ForeColor = System.Drawing.Color.Black
        Me.TextBox105.Location = New System.Drawing.Point(287, 430)
        Me.TextBox105.Multiline = True
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.Size = New System.Drawing.Size(33, 13)
        Me.TextBox105.TabIndex = 170
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.Black
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.ForeColor = System.Drawing.Color.Black
        Me.TextBox106.Location = New System.Drawing.Point(287, 446)
        Me.TextBox106.Multiline = True
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(33, 13)
        Me.TextBox106.TabIndex = 169
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.Black
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.ForeColor = System.Drawing.Color.Black
        Me.TextBox107.Location = New System.Drawing.Point(287, 462)
        Me.TextBox107.Multiline = True
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.ReadOnly = True
        Me.TextBox107.Size = New System.Drawing.Size(33, 13)
        Me.TextBox107.TabIndex = 168
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.Black
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.ForeColor = System.Drawing.Color.Black
        Me.TextBox108.Location = New System.Drawing.Point(287, 478)
        Me.TextBox108.Multiline = True
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.ReadOnly = True
        Me.TextBox108.Size = New System.Drawing.Size(33, 13)
        Me.TextBox108.TabIndex = 167
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.Black
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox109.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.ForeColor = System.Drawing.Color.Black
        Me.TextBox109.Location = New System.Drawing.Point(287, 494)
        Me.TextBox109.Multiline = True
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.ReadOnly = True
        Me.TextBox109.Size = New System.Drawing.Size(33, 13)
        Me.TextBox109.TabIndex = 166
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.Black
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox110.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.ForeColor = System.Drawing.Color.Black
        Me.TextBox110.Location = New System.Drawing.Point(287, 511)
        Me.TextBox110.Multiline = True
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.ReadOnly = True
        Me.TextBox110.Size = New System.Drawing.Size(33, 13)
        Me.TextBox110.TabIndex = 165
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.Black
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox111.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.ForeColor = System.Drawing.Color.Black
        Me.TextBox111.Location = New System.Drawing.Point(287, 77)
        Me.TextBox111.Multiline = True
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.ReadOnly = True
        Me.TextBox111.Size = New System.Drawing.Size(33, 13)
        Me.TextBox111.TabIndex = 164
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.Black
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox112.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.ForeColor = System.Drawing.Color.Black
        Me.TextBox112.Location = New System.Drawing.Point(287, 93)
        Me.TextBox112.Multiline = True
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Size = New System.Drawing.Size(33, 13)
        Me.TextBox112.TabIndex = 163
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.Black
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox113.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.ForeColor = System.Drawing.Color.Black
        Me.TextBox113.Location = New System.Drawing.Point(287, 109)
        Me.TextBox113.Multiline = True
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.ReadOnly = True
        Me.TextBox113.Size = New System.Drawing.Size(33, 13)
        Me.TextBox113.TabIndex = 162
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.Black
        Me.TextBox114.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox114.ForeColor = System.Drawing.Color.Black
        Me.TextBox114.Location = New System.Drawing.Point(287, 125)
        Me.TextBox114.Multiline = True
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.ReadOnly = True
        Me.TextBox114.Size = New System.Drawing.Size(33, 13)
        Me.TextBox114.TabIndex = 161
        Me.TextBox114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.Black
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox115.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox115.ForeColor = System.Drawing.Color.Black
        Me.TextBox115.Location = New System.Drawing.Point(287, 141)
        Me.TextBox115.Multiline = True
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.ReadOnly = True
        Me.TextBox115.Size = New System.Drawing.Size(33, 13)
        Me.TextBox115.TabIndex = 160
        Me.TextBox115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.Black
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox116.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.ForeColor = System.Drawing.Color.Black
        Me.TextBox116.Location = New System.Drawing.Point(287, 157)
        Me.TextBox116.Multiline = True
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.ReadOnly = True
        Me.TextBox116.Size = New System.Drawing.Size(33, 13)
        Me.TextBox116.TabIndex = 159
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.Black
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox117.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.ForeColor = System.Drawing.Color.Black
        Me.TextBox117.Location = New System.Drawing.Point(287, 173)
        Me.TextBox117.Multiline = True
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.ReadOnly = True
        Me.TextBox117.Size = New System.Drawing.Size(33, 13)
        Me.TextBox117.TabIndex = 158
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.Black
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.ForeColor = System.Drawing.Color.Black
        Me.TextBox118.Location = New System.Drawing.Point(287, 189)
        Me.TextBox118.Multiline = True
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.ReadOnly = True
        Me.TextBox118.Size = New System.Drawing.Size(33, 13)
        Me.TextBox118.TabIndex = 157
        Me.TextBox118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.Black
        Me.TextBox119.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox119.ForeColor = System.Drawing.Color.Black
        Me.TextBox119.Location = New System.Drawing.Point(248, 301)
        Me.TextBox119.Multiline = True
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.ReadOnly = True
        Me.TextBox119.Size = New System.Drawing.Size(33, 13)
        Me.TextBox119.TabIndex = 156
        Me.TextBox119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.Black
        Me.TextBox120.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox120.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox120.ForeColor = System.Drawing.Color.Black
        Me.TextBox120.Location = New System.Drawing.Point(248, 317)
        Me.TextBox120.Multiline = True
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.ReadOnly = True
        Me.TextBox120.Size = New System.Drawing.Size(33, 13)
        Me.TextBox120.TabIndex = 155
        Me.TextBox120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.Black
        Me.TextBox121.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox121.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox121.ForeColor = System.Drawing.Color.Black
        Me.TextBox121.Location = New System.Drawing.Point(248, 333)
        Me.TextBox121.Multiline = True
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.ReadOnly = True
        Me.TextBox121.Size = New System.Drawing.Size(33, 13)
        Me.TextBox121.TabIndex = 154
        Me.TextBox121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox122
        '
        Me.TextBox122.BackColor = System.Drawing.Color.Black
        Me.TextBox122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox122.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox122.ForeColor = System.Drawing.Color.Black
        Me.TextBox122.Location = New System.Drawing.Point(248, 349)
        Me.TextBox122.Multiline = True
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.ReadOnly = True
        Me.TextBox122.Size = New System.Drawing.Size(33, 13)
        Me.TextBox122.TabIndex = 153
        Me.TextBox122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.Black
        Me.TextBox123.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox123.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox123.ForeColor = System.Drawing.Color.Black
        Me.TextBox123.Location = New System.Drawing.Point(248, 365)
        Me.TextBox123.Multiline = True
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.ReadOnly = True
        Me.TextBox123.Size = New System.Drawing.Size(33, 13)
        Me.TextBox123.TabIndex = 152
        Me.TextBox123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.Black
        Me.TextBox124.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox124.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox124.ForeColor = System.Drawing.Color.Black
        Me.TextBox124.Location = New System.Drawing.Point(248, 382)
        Me.TextBox124.Multiline = True
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ReadOnly = True
        Me.TextBox124.Size = New System.Drawing.Size(33, 13)
        Me.TextBox124.TabIndex = 151
        Me.TextBox124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.Black
        Me.TextBox125.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox125.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox125.ForeColor = System.Drawing.Color.Black
        Me.TextBox125.Location = New System.Drawing.Point(248, 398)
        Me.TextBox125.Multiline = True
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.ReadOnly = True
        Me.TextBox125.Size = New System.Drawing.Size(33, 13)
        Me.TextBox125.TabIndex = 150
        Me.TextBox125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.Color.Black
        Me.TextBox126.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox126.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox126.ForeColor = System.Drawing.Color.Black
        Me.TextBox126.Location = New System.Drawing.Point(248, 414)
        Me.TextBox126.Multiline = True
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.ReadOnly = True
        Me.TextBox126.Size = New System.Drawing.Size(33, 13)
        Me.TextBox126.TabIndex = 149
        Me.TextBox126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.Black
        Me.TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox127.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox127.ForeColor = System.Drawing.Color.Black
        Me.TextBox127.Location = New System.Drawing.Point(248, 430)
        Me.TextBox127.Multiline = True
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.ReadOnly = True
        Me.TextBox127.Size = New System.Drawing.Size(33, 13)
        Me.TextBox127.TabIndex = 148
        Me.TextBox127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox128
        '
        Me.TextBox128.BackColor = System.Drawing.Color.Black
        Me.TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox128.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox128.ForeColor = System.Drawing.Color.Black
        Me.TextBox128.Location = New System.Drawing.Point(248, 446)
        Me.TextBox128.Multiline = True
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.ReadOnly = True
        Me.TextBox128.Size = New System.Drawing.Size(33, 13)
        Me.TextBox128.TabIndex = 147
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox129
        '
        Me.TextBox129.BackColor = System.Drawing.Color.Black
        Me.TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox129.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox129.ForeColor = System.Drawing.Color.Black
        Me.TextBox129.Location = New System.Drawing.Point(248, 462)
        Me.TextBox129.Multiline = True
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.ReadOnly = True
        Me.TextBox129.Size = New System.Drawing.Size(33, 13)
        Me.TextBox129.TabIndex = 146
        Me.TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox130
        '
        Me.TextBox130.BackColor = System.Drawing.Color.Black
        Me.TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox130.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox130.ForeColor = System.Drawing.Color.Black
        Me.TextBox130.Location = New System.Drawing.Point(248, 478)
        Me.TextBox130.Multiline = True
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.ReadOnly = True
        Me.TextBox130.Size = New System.Drawing.Size(33, 13)
        Me.TextBox130.TabIndex = 145
        Me.TextBox130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox131
        '
        Me.TextBox131.BackColor = System.Drawing.Color.Black
        Me.TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox131.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox131.ForeColor = System.Drawing.Color.Black
        Me.TextBox131.Location = New System.Drawing.Point(248, 494)
        Me.TextBox131.Multiline = True
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.ReadOnly = True
        Me.TextBox131.Size = New System.Drawing.Size(33, 13)
        Me.TextBox131.TabIndex = 144
        Me.TextBox131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox132
        '
        Me.TextBox132.BackColor = System.Drawing.Color.Black
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox132.ForeColor = System.Drawing.Color.Black
        Me.TextBox132.Location = New System.Drawing.Point(248, 511)
        Me.TextBox132.Multiline = True
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.ReadOnly = True
        Me.TextBox132.Size = New System.Drawing.Size(33, 13)
        Me.TextBox132.TabIndex = 143
        Me.TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox133
        '
        Me.TextBox133.BackColor = System.Drawing.Color.Black
        Me.TextBox133.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox133.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox133.ForeColor = System.Drawing.Color.Black
        Me.TextBox133.Location = New System.Drawing.Point(287, 44)
        Me.TextBox133.Multiline = True
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.ReadOnly = True
        Me.TextBox133.Size = New System.Drawing.Size(33, 13)
        Me.TextBox133.TabIndex = 142
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox134
        '
        Me.TextBox134.BackColor = System.Drawing.Color.Black
        Me.TextBox134.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox134.ForeColor = System.Drawing.Color.Black
        Me.TextBox134.Location = New System.Drawing.Point(287, 61)
        Me.TextBox134.Multiline = True
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.ReadOnly = True
        Me.TextBox134.Size = New System.Drawing.Size(33, 13)
        Me.TextBox134.TabIndex = 141
        Me.TextBox134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.Color.Black
        Me.TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox135.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox135.ForeColor = System.Drawing.Color.Black
        Me.TextBox135.Location = New System.Drawing.Point(248, 254)
        Me.TextBox135.Multiline = True
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.ReadOnly = True
        Me.TextBox135.Size = New System.Drawing.Size(33, 13)
        Me.TextBox135.TabIndex = 140
        Me.TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.Color.Black
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox136.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox136.ForeColor = System.Drawing.Color.Black
        Me.TextBox136.Location = New System.Drawing.Point(248, 238)
        Me.TextBox136.Multiline = True
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.ReadOnly = True
        Me.TextBox136.Size = New System.Drawing.Size(33, 13)
        Me.TextBox136.TabIndex = 139
        Me.TextBox136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.Black
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox137.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox137.ForeColor = System.Drawing.Color.Black
        Me.TextBox137.Location = New System.Drawing.Point(248, 270)
        Me.TextBox137.Multiline = True
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.ReadOnly = True
        Me.TextBox137.Size = New System.Drawing.Size(33, 13)
        Me.TextBox137.TabIndex = 138
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.Black
        Me.TextBox138.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox138.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox138.ForeColor = System.Drawing.Color.Black
        Me.TextBox138.Location = New System.Drawing.Point(248, 286)
        Me.TextBox138.Multiline = True
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.ReadOnly = True
        Me.TextBox138.Size = New System.Drawing.Size(33, 13)
        Me.TextBox138.TabIndex = 137
        Me.TextBox138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox139
        '
        Me.TextBox139.BackColor = System.Drawing.Color.Black
        Me.TextBox139.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox139.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox139.ForeColor = System.Drawing.Color.Black
        Me.TextBox139.Location = New System.Drawing.Point(248, 173)
        Me.TextBox139.Multiline = True
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.ReadOnly = True
        Me.TextBox139.Size = New System.Drawing.Size(33, 13)
        Me.TextBox139.TabIndex = 136
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox140
        '
        Me.TextBox140.BackColor = System.Drawing.Color.Black
        Me.TextBox140.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox140.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox140.ForeColor = System.Drawing.Color.Black
        Me.TextBox140.Location = New System.Drawing.Point(248, 189)
        Me.TextBox140.Multiline = True
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.ReadOnly = True
        Me.TextBox140.Size = New System.Drawing.Size(33, 13)
        Me.TextBox140.TabIndex = 135
        Me.TextBox140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox141
        '
        Me.TextBox141.BackColor = System.Drawing.Color.Black
        Me.TextBox141.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox141.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox141.ForeColor = System.Drawing.Color.Black
        Me.TextBox141.Location = New System.Drawing.Point(248, 205)
        Me.TextBox141.Multiline = True
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.ReadOnly = True
        Me.TextBox141.Size = New System.Drawing.Size(33, 13)
        Me.TextBox141.TabIndex = 134
        Me.TextBox141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox142
        '
        Me.TextBox142.BackColor = System.Drawing.Color.Black
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox142.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox142.ForeColor = System.Drawing.Color.Black
        Me.TextBox142.Location = New System.Drawing.Point(248, 221)
        Me.TextBox142.Multiline = True
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.ReadOnly = True
        Me.TextBox142.Size = New System.Drawing.Size(33, 13)
        Me.TextBox142.TabIndex = 133
        Me.TextBox142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.Color.Black
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox143.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox143.ForeColor = System.Drawing.Color.Black
        Me.TextBox143.Location = New System.Drawing.Point(248, 109)
        Me.TextBox143.Multiline = True
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.ReadOnly = True
        Me.TextBox143.Size = New System.Drawing.Size(33, 13)
        Me.TextBox143.TabIndex = 132
        Me.TextBox143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox144
        '
        Me.TextBox144.BackColor = System.Drawing.Color.Black
        Me.TextBox144.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox144.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox144.ForeColor = System.Drawing.Color.Black
        Me.TextBox144.Location = New System.Drawing.Point(248, 125)
        Me.TextBox144.Multiline = True
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.ReadOnly = True
        Me.TextBox144.Size = New System.Drawing.Size(33, 13)
        Me.TextBox144.TabIndex = 131
        Me.TextBox144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox145
        '
        Me.TextBox145.BackColor = System.Drawing.Color.Black
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox145.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox145.ForeColor = System.Drawing.Color.Black
        Me.TextBox145.Location = New System.Drawing.Point(248, 141)
        Me.TextBox145.Multiline = True
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.ReadOnly = True
        Me.TextBox145.Size = New System.Drawing.Size(33, 13)
        Me.TextBox145.TabIndex = 130
        Me.TextBox145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox146
        '
        Me.TextBox146.BackColor = System.Drawing.Color.Black
        Me.TextBox146.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox146.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox146.ForeColor = System.Drawing.Color.Black
        Me.TextBox146.Location = New System.Drawing.Point(248, 157)
        Me.TextBox146.Multiline = True
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.ReadOnly = True
        Me.TextBox146.Size = New System.Drawing.Size(33, 13)
        Me.TextBox146.TabIndex = 129
        Me.TextBox146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox147
        '
        Me.TextBox147.BackColor = System.Drawing.Color.Black
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox147.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox147.ForeColor = System.Drawing.Color.Black
        Me.TextBox147.Location = New System.Drawing.Point(248, 93)
        Me.TextBox147.Multiline = True
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.ReadOnly = True
        Me.TextBox147.Size = New System.Drawing.Size(33, 13)
        Me.TextBox147.TabIndex = 128
        Me.TextBox147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.Black
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox148.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.ForeColor = System.Drawing.Color.Black
        Me.TextBox148.Location = New System.Drawing.Point(248, 77)
        Me.TextBox148.Multiline = True
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.ReadOnly = True
        Me.TextBox148.Size = New System.Drawing.Size(33, 13)
        Me.TextBox148.TabIndex = 127
        Me.TextBox148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox149
        '
        Me.TextBox149.BackColor = System.Drawing.Color.Black
        Me.TextBox149.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox149.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.ForeColor = System.Drawing.Color.Black
        Me.TextBox149.Location = New System.Drawing.Point(248, 61)
        Me.TextBox149.Multiline = True
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.ReadOnly = True
        Me.TextBox149.Size = New System.Drawing.Size(33, 13)
        Me.TextBox149.TabIndex = 126
        Me.TextBox149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox150
        '
        Me.TextBox150.BackColor = System.Drawing.Color.Black
        Me.TextBox150.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox150.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150.ForeColor = System.Drawing.Color.Black
        Me.TextBox150.Location = New System.Drawing.Point(248, 44)
        Me.TextBox150.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.TextBox150.Multiline = True
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.ReadOnly = True
        Me.TextBox150.Size = New System.Drawing.Size(33, 13)
        Me.TextBox150.TabIndex = 125
        Me.TextBox150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.Black
        Me.TextBox151.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox151.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox151.ForeColor = System.Drawing.Color.Black
        Me.TextBox151.Location = New System.Drawing.Point(367, 205)
        Me.TextBox151.Multiline = True
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.ReadOnly = True
        Me.TextBox151.Size = New System.Drawing.Size(33, 13)
        Me.TextBox151.TabIndex = 244
        Me.TextBox151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox152
        '
        Me.TextBox152.BackColor = System.Drawing.Color.Black
        Me.TextBox152.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox152.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox152.ForeColor = System.Drawing.Color.Black
        Me.TextBox152.Location = New System.Drawing.Point(367, 221)
        Me.TextBox152.Multiline = True
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.ReadOnly = True
        Me.TextBox152.Size = New System.Drawing.Size(33, 13)
        Me.TextBox152.TabIndex = 243
        Me.TextBox152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox153
        '
        Me.TextBox153.BackColor = System.Drawing.Color.Black
        Me.TextBox153.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox153.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox153.ForeColor = System.Drawing.Color.Black
        Me.TextBox153.Location = New System.Drawing.Point(367, 238)
        Me.TextBox153.Multiline = True
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.ReadOnly = True
        Me.TextBox153.Size = New System.Drawing.Size(33, 13)
        Me.TextBox153.TabIndex = 242
        Me.TextBox153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox154
        '
        Me.TextBox154.BackColor = System.Drawing.Color.Black
        Me.TextBox154.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox154.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox154.ForeColor = System.Drawing.Color.Black
        Me.TextBox154.Location = New System.Drawing.Point(367, 254)
        Me.TextBox154.Multiline = True
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.ReadOnly = True
        Me.TextBox154.Size = New System.Drawing.Size(33, 13)
        Me.TextBox154.TabIndex = 241
        Me.TextBox154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox155
        '
        Me.TextBox155.BackColor = System.Drawing.Color.Black
        Me.TextBox155.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox155.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox155.ForeColor = System.Drawing.Color.Black
        Me.TextBox155.Location = New System.Drawing.Point(367, 270)
        Me.TextBox155.Multiline = True
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.ReadOnly = True
        Me.TextBox155.Size = New System.Drawing.Size(33, 13)
        Me.TextBox155.TabIndex = 240
        Me.TextBox155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox156
        '
        Me.TextBox156.BackColor = System.Drawing.Color.Black
        Me.TextBox156.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox156.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox156.ForeColor = System.Drawing.Color.Black
        Me.TextBox156.Location = New System.Drawing.Point(367, 286)
        Me.TextBox156.Multiline = True
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.ReadOnly = True
        Me.TextBox156.Size = New System.Drawing.Size(33, 13)
        Me.TextBox156.TabIndex = 239
        Me.TextBox156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.Color.Black
        Me.TextBox157.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox157.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox157.ForeColor = System.Drawing.Color.Black
        Me.TextBox157.Location = New System.Drawing.Point(367, 301)
        Me.TextBox157.Multiline = True
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.ReadOnly = True
        Me.TextBox157.Size = New System.Drawing.Size(33, 13)
        Me.TextBox157.TabIndex = 238
        Me.TextBox157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.Color.Black
        Me.TextBox158.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox158.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox158.ForeColor = System.Drawing.Color.Black
        Me.TextBox158.Location = New System.Drawing.Point(367, 317)
        Me.TextBox158.Multiline = True
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.ReadOnly = True
        Me.TextBox158.Size = New System.Drawing.Size(33, 13)
        Me.TextBox158.TabIndex = 237
        Me.TextBox158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox159
        '
        Me.TextBox159.BackColor = System.Drawing.Color.Black
        Me.TextBox159.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox159.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox159.ForeColor = System.Drawing.Color.Black
        Me.TextBox159.Location = New System.Drawing.Point(367, 333)
        Me.TextBox159.Multiline = True
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.ReadOnly = True
        Me.TextBox159.Size = New System.Drawing.Size(33, 13)
        Me.TextBox159.TabIndex = 236
        Me.TextBox159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox160
        '
        Me.TextBox160.BackColor = System.Drawing.Color.Black
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox160.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160.ForeColor = System.Drawing.Color.Black
        Me.TextBox160.Location = New System.Drawing.Point(367, 349)
        Me.TextBox160.Multiline = True
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.ReadOnly = True
        Me.TextBox160.Size = New System.Drawing.Size(33, 13)
        Me.TextBox160.TabIndex = 235
        Me.TextBox160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox161
        '
        Me.TextBox161.BackColor = System.Drawing.Color.Black
        Me.TextBox161.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox161.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox161.ForeColor = System.Drawing.Color.Black
        Me.TextBox161.Location = New System.Drawing.Point(367, 365)
        Me.TextBox161.Multiline = True
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.ReadOnly = True
        Me.TextBox161.Size = New System.Drawing.Size(33, 13)
        Me.TextBox161.TabIndex = 234
        Me.TextBox161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox162
        '
        Me.TextBox162.BackColor = System.Drawing.Color.Black
        Me.TextBox162.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox162.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox162.ForeColor = System.Drawing.Color.Black
        Me.TextBox162.Location = New System.Drawing.Point(367, 382)
        Me.TextBox162.Multiline = True
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.ReadOnly = True
        Me.TextBox162.Size = New System.Drawing.Size(33, 13)
        Me.TextBox162.TabIndex = 233
        Me.TextBox162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox163
        '
        Me.TextBox163.BackColor = System.Drawing.Color.Black
        Me.TextBox163.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox163.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox163.ForeColor = System.Drawing.Color.Black
        Me.TextBox163.Location = New System.Drawing.Point(367, 398)
        Me.TextBox163.Multiline = True
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.ReadOnly = True
        Me.TextBox163.Size = New System.Drawing.Size(33, 13)
        Me.TextBox163.TabIndex = 232
        Me.TextBox163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox164
        '
        Me.TextBox164.BackColor = System.Drawing.Color.Black
        Me.TextBox164.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox164.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox164.ForeColor = System.Drawing.Color.Black
        Me.TextBox164.Location = New System.Drawing.Point(367, 414)
        Me.TextBox164.Multiline = True
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.ReadOnly = True
        Me.TextBox164.Size = New System.Drawing.Size(33, 13)
        Me.TextBox164.TabIndex = 231
        Me.TextBox164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox165
        '
        Me.TextBox165.BackColor = System.Drawing.Color.Black
        Me.TextBox165.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox165.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox165.ForeColor = System.Drawing.Color.Black
        Me.TextBox165.Location = New System.Drawing.Point(367, 430)
        Me.TextBox165.Multiline = True
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.ReadOnly = True
        Me.TextBox165.Size = New System.Drawing.Size(33, 13)
        Me.TextBox165.TabIndex = 230
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox166
        '
        Me.TextBox166.BackColor = System.Drawing.Color.Black
        Me.TextBox166.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox166.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox166.ForeColor = System.Drawing.Color.Black
        Me.TextBox166.Location = New System.Drawing.Point(367, 446)
        Me.TextBox166.Multiline = True
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.ReadOnly = True
        Me.TextBox166.Size = New System.Drawing.Size(33, 13)
        Me.TextBox166.TabIndex = 229
        Me.TextBox166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox167
        '
        Me.TextBox167.BackColor = System.Drawing.Color.Black
        Me.TextBox167.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox167.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox167.ForeColor = System.Drawing.Color.Black
        Me.TextBox167.Location = New System.Drawing.Point(367, 462)
        Me.TextBox167.Multiline = True
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.ReadOnly = True
        Me.TextBox167.Size = New System.Drawing.Size(33, 13)
        Me.TextBox167.TabIndex = 228
        Me.TextBox167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox168
        '
        Me.TextBox168.BackColor = System.Drawing.Color.Black
        Me.TextBox168.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox168.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox168.ForeColor = System.Drawing.Color.Black
        Me.TextBox168.Location = New System.Drawing.Point(367, 478)
        Me.TextBox168.Multiline = True
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.ReadOnly = True
        Me.TextBox168.Size = New System.Drawing.Size(33, 13)
        Me.TextBox168.TabIndex = 227
        Me.TextBox168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox169
        '
        Me.TextBox169.BackColor = System.Drawing.Color.Black
        Me.TextBox169.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox169.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox169.ForeColor = System.Drawing.Color.Black
        Me.TextBox169.Location = New System.Drawing.Point(367, 494)
        Me.TextBox169.Multiline = True
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.ReadOnly = True
        Me.TextBox169.Size = New System.Drawing.Size(33, 13)
        Me.TextBox169.TabIndex = 226
        Me.TextBox169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox170
        '
        Me.TextBox170.BackColor = System.Drawing.Color.Black
        Me.TextBox170.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox170.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox170.ForeColor = System.Drawing.Color.Black
        Me.TextBox170.Location = New System.Drawing.Point(367, 511)
        Me.TextBox170.Multiline = True
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.ReadOnly = True
        Me.TextBox170.Size = New System.Drawing.Size(33, 13)
        Me.TextBox170.TabIndex = 225
        Me.TextBox170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox171
        '
        Me.TextBox171.BackColor = System.Drawing.Color.Black
        Me.TextBox171.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox171.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox171.ForeColor = System.Drawing.Color.Black
        Me.TextBox171.Location = New System.Drawing.Point(367, 77)
        Me.TextBox171.Multiline = True
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.ReadOnly = True
        Me.TextBox171.Size = New System.Drawing.Size(33, 13)
        Me.TextBox171.TabIndex = 224
        Me.TextBox171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox172
        '
        Me.TextBox172.BackColor = System.Drawing.Color.Black
        Me.TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox172.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox172.ForeColor = System.Drawing.Color.Black
        Me.TextBox172.Location = New System.Drawing.Point(367, 93)
        Me.TextBox172.Multiline = True
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.ReadOnly = True
        Me.TextBox172.Size = New System.Drawing.Size(33, 13)
        Me.TextBox172.TabIndex = 223
        Me.TextBox172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox173
        '
        Me.TextBox173.BackColor = System.Drawing.Color.Black
        Me.TextBox173.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox173.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox173.ForeColor = System.Drawing.Color.Black
        Me.TextBox173.Location = New System.Drawing.Point(367, 109)
        Me.TextBox173.Multiline = True
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.ReadOnly = True
        Me.TextBox173.Size = New System.Drawing.Size(33, 13)
        Me.TextBox173.TabIndex = 222
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox174
        '
        Me.TextBox174.BackColor = System.Drawing.Color.Black
        Me.TextBox174.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox174.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox174.ForeColor = System.Drawing.Color.Black
        Me.TextBox174.Location = New System.Drawing.Point(367, 125)
        Me.TextBox174.Multiline = True
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.ReadOnly = True
        Me.TextBox174.Size = New System.Drawing.Size(33, 13)
        Me.TextBox174.TabIndex = 221
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox175
        '
        Me.TextBox175.BackColor = System.Drawing.Color.Black
        Me.TextBox175.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox175.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox175.ForeColor = System.Drawing.Color.Black
        Me.TextBox175.Location = New System.Drawing.Point(367, 141)
        Me.TextBox175.Multiline = True
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.ReadOnly = True
        Me.TextBox175.Size = New System.Drawing.Size(33, 13)
        Me.TextBox175.TabIndex = 220
        Me.TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox176
        '
        Me.TextBox176.BackColor = System.Drawing.Color.Black
        Me.TextBox176.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox176.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox176.ForeColor = System.Drawing.Color.Black
        Me.TextBox176.Location = New System.Drawing.Point(367, 157)
        Me.TextBox176.Multiline = True
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.ReadOnly = True
        Me.TextBox176.Size = New System.Drawing.Size(33, 13)
        Me.TextBox176.TabIndex = 219
        Me.TextBox176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox177
        '
        Me.TextBox177.BackColor = System.Drawing.Color.Black
        Me.TextBox177.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox177.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox177.ForeColor = System.Drawing.Color.Black
        Me.TextBox177.Location = New System.Drawing.Point(367, 173)
        Me.TextBox177.Multiline = True
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.ReadOnly = True
        Me.TextBox177.Size = New System.Drawing.Size(33, 13)
        Me.TextBox177.TabIndex = 218
        Me.TextBox177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox178
        '
        Me.TextBox178.BackColor = System.Drawing.Color.Black
        Me.TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox178.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox178.ForeColor = System.Drawing.Color.Black
        Me.TextBox178.Location = New System.Drawing.Point(367, 189)
        Me.TextBox178.Multiline = True
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.ReadOnly = True
        Me.TextBox178.Size = New System.Drawing.Size(33, 13)
        Me.TextBox178.TabIndex = 217
        Me.TextBox178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox179
        '
        Me.TextBox179.BackColor = System.Drawing.Color.Black
        Me.TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox179.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox179.ForeColor = System.Drawing.Color.Black
        Me.TextBox179.Location = New System.Drawing.Point(328, 301)
        Me.TextBox179.Multiline = True
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.ReadOnly = True
        Me.TextBox179.Size = New System.Drawing.Size(33, 13)
        Me.TextBox179.TabIndex = 216
        Me.TextBox179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox180
        '
        Me.TextBox180.BackColor = System.Drawing.Color.Black
        Me.TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox180.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox180.ForeColor = System.Drawing.Color.Black
        Me.TextBox180.Location = New System.Drawing.Point(328, 317)
        Me.TextBox180.Multiline = True
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.ReadOnly = True
        Me.TextBox180.Size = New System.Drawing.Size(33, 13)
        Me.TextBox180.TabIndex = 215
        Me.TextBox180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox181
        '
        Me.TextBox181.BackColor = System.Drawing.Color.Black
        Me.TextBox181.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox181.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox181.ForeColor = System.Drawing.Color.Black
        Me.TextBox181.Location = New System.Drawing.Point(328, 333)
        Me.TextBox181.Multiline = True
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.ReadOnly = True
        Me.TextBox181.Size = New System.Drawing.Size(33, 13)
        Me.TextBox181.TabIndex = 214
        Me.TextBox181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox182
        '
        Me.TextBox182.BackColor = System.Drawing.Color.Black
        Me.TextBox182.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox182.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox182.ForeColor = System.Drawing.Color.Black
        Me.TextBox182.Location = New System.Drawing.Point(328, 349)
        Me.TextBox182.Multiline = True
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.ReadOnly = True
        Me.TextBox182.Size = New System.Drawing.Size(33, 13)
        Me.TextBox182.TabIndex = 213
        Me.TextBox182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox183
        '
        Me.TextBox183.BackColor = System.Drawing.Color.Black
        Me.TextBox183.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox183.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox183.ForeColor = System.Drawing.Color.Black
        Me.TextBox183.Location = New System.Drawing.Point(328, 365)
        Me.TextBox183.Multiline = True
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.ReadOnly = True
        Me.TextBox183.Size = New System.Drawing.Size(33, 13)
        Me.TextBox183.TabIndex = 212
        Me.TextBox183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox184
        '
        Me.TextBox184.BackColor = System.Drawing.Color.Black
        Me.TextBox184.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox184.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox184.ForeColor = System.Drawing.Color.Black
        Me.TextBox184.Location = New System.Drawing.Point(328, 382)
        Me.TextBox184.Multiline = True
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.ReadOnly = True
        Me.TextBox184.Size = New System.Drawing.Size(33, 13)
        Me.TextBox184.TabIndex = 211
        Me.TextBox184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox185
        '
        Me.TextBox185.BackColor = System.Drawing.Color.Black
        Me.TextBox185.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox185.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox185.ForeColor = System.Drawing.Color.Black
        Me.TextBox185.Location = New System.Drawing.Point(328, 398)
        Me.TextBox185.Multiline = True
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.ReadOnly = True
        Me.TextBox185.Size = New System.Drawing.Size(33, 13)
        Me.TextBox185.TabIndex = 210
        Me.TextBox185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox186
        '
        Me.TextBox186.BackColor = System.Drawing.Color.Black
        Me.TextBox186.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox186.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox186.ForeColor = System.Drawing.Color.Black
        Me.TextBox186.Location = New System.Drawing.Point(328, 414)
        Me.TextBox186.Multiline = True
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.ReadOnly = True
        Me.TextBox186.Size = New System.Drawing.Size(33, 13)
        Me.TextBox186.TabIndex = 209
        Me.TextBox186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox187
        '
        Me.TextBox187.BackColor = System.Drawing.Color.Black
        Me.TextBox187.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox187.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox187.ForeColor = System.Drawing.Color.Black
        Me.TextBox187.Location = New System.Drawing.Point(328, 430)
        Me.TextBox187.Multiline = True
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.ReadOnly = True
        Me.TextBox187.Size = New System.Drawing.Size(33, 13)
        Me.TextBox187.TabIndex = 208
        Me.TextBox187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox188
        '
        Me.TextBox188.BackColor = System.Drawing.Color.Black
        Me.TextBox188.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox188.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox188.ForeColor = System.Drawing.Color.Black
        Me.TextBox188.Location = New System.Drawing.Point(328, 446)
        Me.TextBox188.Multiline = True
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.ReadOnly = True
        Me.TextBox188.Size = New System.Drawing.Size(33, 13)
        Me.TextBox188.TabIndex = 207
        Me.TextBox188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox189
        '
        Me.TextBox189.BackColor = System.Drawing.Color.Black
        Me.TextBox189.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox189.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox189.ForeColor = System.Drawing.Color.Black
        Me.TextBox189.Location = New System.Drawing.Point(328, 462)
        Me.TextBox189.Multiline = True
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.ReadOnly = True
        Me.TextBox189.Size = New System.Drawing.Size(33, 13)
        Me.TextBox189.TabIndex = 206
        Me.TextBox189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox190
        '
        Me.TextBox190.BackColor = System.Drawing.Color.Black
        Me.TextBox190.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox190.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox190.ForeColor = System.Drawing.Color.Black
        Me.TextBox190.Location = New System.Drawing.Point(328, 478)
        Me.TextBox190.Multiline = True
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.ReadOnly = True
        Me.TextBox190.Size = New System.Drawing.Size(33, 13)
        Me.TextBox190.TabIndex = 205
        Me.TextBox190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox191
        '
        Me.TextBox191.BackColor = System.Drawing.Color.Black
        Me.TextBox191.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox191.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox191.ForeColor = System.Drawing.Color.Black
        Me.TextBox191.Location = New System.Drawing.Point(328, 494)
        Me.TextBox191.Multiline = True
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.ReadOnly = True
        Me.TextBox191.Size = New System.Drawing.Size(33, 13)
        Me.TextBox191.TabIndex = 204
        Me.TextBox191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox192
        '
        Me.TextBox192.BackColor = System.Drawing.Color.Black
        Me.TextBox192.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox192.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox192.ForeColor = System.Drawing.Color.Black
        Me.TextBox192.Location = New System.Drawing.Point(328, 511)
        Me.TextBox192.Multiline = True
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.ReadOnly = True
        Me.TextBox192.Size = New System.Drawing.Size(33, 13)
        Me.TextBox192.TabIndex = 203
        Me.TextBox192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox193
        '
        Me.TextBox193.BackColor = System.Drawing.Color.Black
        Me.TextBox193.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox193.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox193.ForeColor = System.Drawing.Color.Black
        Me.TextBox193.Location = New System.Drawing.Point(367, 44)
        Me.TextBox193.Multiline = True
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.ReadOnly = True
        Me.TextBox193.Size = New System.Drawing.Size(33, 13)
        Me.TextBox193.TabIndex = 202
        Me.TextBox193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox194
        '
        Me.TextBox194.BackColor = System.Drawing.Color.Black
        Me.TextBox194.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox194.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox194.ForeColor = System.Drawing.Color.Black
        Me.TextBox194.Location = New System.Drawing.Point(367, 61)
        Me.TextBox194.Multiline = True
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.ReadOnly = True
        Me.TextBox194.Size = New System.Drawing.Size(33, 13)
        Me.TextBox194.TabIndex = 201
        Me.TextBox194.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox195
        '
        Me.TextBox195.BackColor = System.Drawing.Color.Black
        Me.TextBox195.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox195.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox195.ForeColor = System.Drawing.Color.Black
        Me.TextBox195.Location = New System.Drawing.Point(328, 254)
        Me.TextBox195.Multiline = True
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.ReadOnly = True
        Me.TextBox195.Size = New System.Drawing.Size(33, 13)
        Me.TextBox195.TabIndex = 200
        Me.TextBox195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox196
        '
        Me.TextBox196.BackColor = System.Drawing.Color.Black
        Me.TextBox196.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox196.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox196.ForeColor = System.Drawing.Color.Black
        Me.TextBox196.Location = New System.Drawing.Point(328, 238)
        Me.TextBox196.Multiline = True
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.ReadOnly = True
        Me.TextBox196.Size = New System.Drawing.Size(33, 13)
        Me.TextBox196.TabIndex = 199
        Me.TextBox196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox197
        '
        Me.TextBox197.BackColor = System.Drawing.Color.Black
        Me.TextBox197.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox197.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox197.ForeColor = System.Drawing.Color.Black
        Me.TextBox197.Location = New System.Drawing.Point(328, 270)
        Me.TextBox197.Multiline = True
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.ReadOnly = True
        Me.TextBox197.Size = New System.Drawing.Size(33, 13)
        Me.TextBox197.TabIndex = 198
        Me.TextBox197.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox198
        '
        Me.TextBox198.BackColor = System.Drawing.Color.Black
        Me.TextBox198.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox198.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox198.ForeColor = System.Drawing.Color.Black
        Me.TextBox198.Location = New System.Drawing.Point(328, 286)
        Me.TextBox198.Multiline = True
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.ReadOnly = True
        Me.TextBox198.Size = New System.Drawing.Size(33, 13)
        Me.TextBox198.TabIndex = 197
        Me.TextBox198.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox199
        '
        Me.TextBox199.BackColor = System.Drawing.Color.Black
        Me.TextBox199.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox199.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox199.ForeColor = System.Drawing.Color.Black
        Me.TextBox199.Location = New System.Drawing.Point(328, 173)
        Me.TextBox199.Multiline = True
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.ReadOnly = True
        Me.TextBox199.Size = New System.Drawing.Size(33, 13)
        Me.TextBox199.TabIndex = 196
        Me.TextBox199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox200
        '
        Me.TextBox200.BackColor = System.Drawing.Color.Black
        Me.TextBox200.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox200.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox200.ForeColor = System.Drawing.Color.Black
        Me.TextBox200.Location = New System.Drawing.Point(328, 189)
        Me.TextBox200.Multiline = True
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.ReadOnly = True
        Me.TextBox200.Size = New System.Drawing.Size(33, 13)
        Me.TextBox200.TabIndex = 195
        Me.TextBox200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox201
        '
        Me.TextBox201.BackColor = System.Drawing.Color.Black
        Me.TextBox201.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox201.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox201.ForeColor = System.Drawing.Color.Black
        Me.TextBox201.Location = New System.Drawing.Point(328, 205)
        Me.TextBox201.Multiline = True
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.ReadOnly = True
        Me.TextBox201.Size = New System.Drawing.Size(33, 13)
        Me.TextBox201.TabIndex = 194
        Me.TextBox201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.Black
        Me.TextBox202.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox202.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox202.ForeColor = System.Drawing.Color.Black
        Me.TextBox202.Location = New System.Drawing.Point(328, 221)
        Me.TextBox202.Multiline = True
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.ReadOnly = True
        Me.TextBox202.Size = New System.Drawing.Size(33, 13)
        Me.TextBox202.TabIndex = 193
        Me.TextBox202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox203
        '
        Me.TextBox203.BackColor = System.Drawing.Color.Black
        Me.TextBox203.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox203.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox203.ForeColor = System.Drawing.Color.Black
        Me.TextBox203.Location = New System.Drawing.Point(328, 109)
        Me.TextBox203.Multiline = True
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.ReadOnly = True
        Me.TextBox203.Size = New System.Drawing.Size(33, 13)
        Me.TextBox203.TabIndex = 192
        Me.TextBox203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox204
        '
        Me.TextBox204.BackColor = System.Drawing.Color.Black
        Me.TextBox204.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox204.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox204.ForeColor = System.Drawing.Color.Black
        Me.TextBox204.Location = New System.Drawing.Point(328, 125)
        Me.TextBox204.Multiline = True
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.ReadOnly = True
        Me.TextBox204.Size = New System.Drawing.Size(33, 13)
        Me.TextBox204.TabIndex = 191
        Me.TextBox204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.Color.Black
        Me.TextBox205.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox205.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox205.ForeColor = System.Drawing.Color.Black
        Me.TextBox205.Location = New System.Drawing.Point(328, 141)
        Me.TextBox205.Multiline = True
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.ReadOnly = True
        Me.TextBox205.Size = New System.Drawing.Size(33, 13)
        Me.TextBox205.TabIndex = 190
        Me.TextBox205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.Black
        Me.TextBox206.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox206.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox206.ForeColor = System.Drawing.Color.Black
        Me.TextBox206.Location = New System.Drawing.Point(328, 157)
        Me.TextBox206.Multiline = True
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.ReadOnly = True
        Me.TextBox206.Size = New System.Drawing.Size(33, 13)
        Me.TextBox206.TabIndex = 189
        Me.TextBox206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.Color.Black
        Me.TextBox207.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox207.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox207.ForeColor = System.Drawing.Color.Black
        Me.TextBox207.Location = New System.Drawing.Point(328, 93)
        Me.TextBox207.Multiline = True
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.ReadOnly = True
        Me.TextBox207.Size = New System.Drawing.Size(33, 13)
        Me.TextBox207.TabIndex = 188
        Me.TextBox207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox208
        '
        Me.TextBox208.BackColor = System.Drawing.Color.Black
        Me.TextBox208.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox208.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox208.ForeColor = System.Drawing.Color.Black
        Me.TextBox208.Location = New System.Drawing.Point(328, 77)
        Me.TextBox208.Multiline = True
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.ReadOnly = True
        Me.TextBox208.Size = New System.Drawing.Size(33, 13)
        Me.TextBox208.TabIndex = 187
        Me.TextBox208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.Black
        Me.TextBox209.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox209.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox209.ForeColor = System.Drawing.Color.Black
        Me.TextBox209.Location = New System.Drawing.Point(328, 61)
        Me.TextBox209.Multiline = True
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.ReadOnly = True
        Me.TextBox209.Size = New System.Drawing.Size(33, 13)
        Me.TextBox209.TabIndex = 186
        Me.TextBox209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox210
        '
        Me.TextBox210.BackColor = System.Drawing.Color.Black
        Me.TextBox210.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox210.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox210.ForeColor = System.Drawing.Color.Black
        Me.TextBox210.Location = New System.Drawing.Point(328, 44)
        Me.TextBox210.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.TextBox210.Multiline = True
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.ReadOnly = True
        Me.TextBox210.Size = New System.Drawing.Size(33, 13)
        Me.TextBox210.TabIndex = 185
        Me.TextBox210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.LightGreen
        Me.Label10.Location = New System.Drawing.Point(284, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 245
        Me.Label10.Text = "Length"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.LightGreen
        Me.Label11.Location = New System.Drawing.Point(325, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 13)
        Me.Label11.TabIndex = 246
        Me.Label11.Text = "TTL"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.LightGreen
        Me.Label12.Location = New System.Drawing.Point(364, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 13)
        Me.Label12.TabIndex = 247
        Me.Label12.Text = "Avg Time"
        '
        'frmPing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(514, 536)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox151)
        Me.Controls.Add(Me.TextBox152)
        Me.Controls.Add(Me.TextBox153)
        Me.Controls.Add(Me.TextBox154)
        Me.Controls.Add(Me.TextBox155)
        Me.Controls.Add(Me.TextBox156)
        Me.Controls.Add(Me.TextBox157)
        Me.Controls.Add(Me.TextBox158)
        Me.Controls.Add(Me.TextBox159)
        Me.Controls.Add(Me.TextBox160)
        Me.Controls.Add(Me.TextBox161)
        Me.Controls.Add(Me.TextBox162)
        Me.Controls.Add(Me.TextBox163)
        Me.Controls.Add(Me.TextBox164)
        Me.Controls.Add(Me.TextBox165)
        Me.Controls.Add(Me.TextBox166)
        Me.Controls.Add(Me.TextBox167)
        Me.Controls.Add(Me.TextBox168)
        Me.Controls.Add(Me.TextBox169)
        Me.Controls.Add(Me.TextBox170)
        Me.Controls.Add(Me.TextBox171)
        Me.Controls.Add(Me.TextBox172)
        Me.Controls.Add(Me.TextBox173)
        Me.Controls.Add(Me.TextBox174)
        Me.Controls.Add(Me.TextBox175)
        Me.Controls.Add(Me.TextBox176)
        Me.Controls.Add(Me.TextBox177)
        Me.Controls.Add(Me.TextBox178)
        Me.Controls.Add(Me.TextBox179)
        Me.Controls.Add(Me.TextBox180)
        Me.Controls.Add(Me.TextBox181)
        Me.Controls.Add(Me.TextBox182)
        Me.Controls.Add(Me.TextBox183)
        Me.Controls.Add(Me.TextBox184)
        Me.Controls.Add(Me.TextBox185)
        Me.Controls.Add(Me.TextBox186)
        Me.Controls.Add(Me.TextBox187)
        Me.Controls.Add(Me.TextBox188)
        Me.Controls.Add(Me.TextBox189)
        Me.Controls.Add(Me.TextBox190)
        Me.Controls.Add(Me.TextBox191)
        Me.Controls.Add(Me.TextBox192)
        Me.Controls.Add(Me.TextBox193)
        Me.Controls.Add(Me.TextBox194)
        Me.Controls.Add(Me.TextBox195)
        Me.Controls.Add(Me.TextBox196)
        Me.Controls.Add(Me.TextBox197)
        Me.Controls.Add(Me.TextBox198)
        Me.Controls.Add(Me.TextBox199)
        Me.Controls.Add(Me.TextBox200)
        Me.Controls.Add(Me.TextBox201)
        Me.Controls.Add(Me.TextBox202)
        Me.Controls.Add(Me.TextBox203)
        Me.Controls.Add(Me.TextBox204)
        Me.Controls.Add(Me.TextBox205)
        Me.Controls.Add(Me.TextBox206)
        Me.Controls.Add(Me.TextBox207)
        Me.Controls.Add(Me.TextBox208)
        Me.Controls.Add(Me.TextBox209)
        Me.Controls.Add(Me.TextBox210)
        Me.Controls.Add(Me.TextBox91)
        Me.Controls.Add(Me.TextBox92)
        Me.Controls.Add(Me.TextBox93)
        Me.Controls.Add(Me.TextBox94)
        Me.Controls.Add(Me.TextBox95)
        Me.Controls.Add(Me.TextBox96)
        Me.Controls.Add(Me.TextBox97)
        Me.Controls.Add(Me.TextBox98)
        Me.Controls.Add(Me.TextBox99)
        Me.Controls.Add(Me.TextBox100)
        Me.Controls.Add(Me.TextBox101)
        Me.Controls.Add(Me.TextBox102)
        Me.Controls.Add(Me.TextBox103)
        Me.Controls.Add(Me.TextBox104)
        Me.Controls.Add(Me.TextBox105)
        Me.Controls.Add(Me.TextBox106)
        Me.Controls.Add(Me.TextBox107)
        Me.Controls.Add(Me.TextBox108)
        Me.Controls.Add(Me.TextBox109)
        Me.Controls.Add(Me.TextBox110)
        Me.Controls.Add(Me.TextBox111)
        Me.Controls.Add(Me.TextBox112)
        Me.Controls.Add(Me.TextBox113)
        Me.Controls.Add(Me.TextBox114)
        Me.Controls.Add(Me.TextBox115)
        Me.Controls.Add(Me.TextBox116)
        Me.Controls.Add(Me.TextBox117)
        Me.Controls.Add(Me.TextBox118)
        Me.Controls.Add(Me.TextBox119)
        Me.Controls.Add(Me.TextBox120)
        Me.Controls.Add(Me.TextBox121)
        Me.Controls.Add(Me.TextBox122)
        Me.Controls.Add(Me.TextBox123)
        Me.Controls.Add(Me.TextBox124)
        Me.Controls.Add(Me.TextBox125)
        Me.Controls.Add(Me.TextBox126)
        Me.Controls.Add(Me.TextBox127)
        Me.Controls.Add(Me.TextBox128)
        Me.Controls.Add(Me.TextBox129)
        Me.Controls.Add(Me.TextBox130)
        Me.Controls.Add(Me.TextBox131)
        Me.Controls.Add(Me.TextBox132)
        Me.Controls.Add(Me.TextBox133)
        Me.Controls.Add(Me.TextBox134)
        Me.Controls.Add(Me.TextBox135)
        Me.Controls.Add(Me.TextBox136)
        Me.Controls.Add(Me.TextBox137)
        Me.Controls.Add(Me.TextBox138)
        Me.Controls.Add(Me.TextBox139)
        Me.Controls.Add(Me.TextBox140)
        Me.Controls.Add(Me.TextBox141)
        Me.Controls.Add(Me.TextBox142)
        Me.Controls.Add(Me.TextBox143)
        Me.Controls.Add(Me.TextBox144)
        Me.Controls.Add(Me.TextBox145)
        Me.Controls.Add(Me.TextBox146)
        Me.Controls.Add(Me.TextBox147)
        Me.Controls.Add(Me.TextBox148)
        Me.Controls.Add(Me.TextBox149)
        Me.Controls.Add(Me.TextBox150)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GetScreenShot)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.TextBox63)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.TextBox65)
        Me.Controls.Add(Me.TextBox66)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.TextBox68)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.TextBox70)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.TextBox72)
        Me.Controls.Add(Me.TextBox73)
        Me.Controls.Add(Me.TextBox74)
        Me.Controls.Add(Me.TextBox75)
        Me.Controls.Add(Me.TextBox76)
        Me.Controls.Add(Me.TextBox77)
        Me.Controls.Add(Me.TextBox78)
        Me.Controls.Add(Me.TextBox79)
        Me.Controls.Add(Me.TextBox80)
        Me.Controls.Add(Me.TextBox81)
        Me.Controls.Add(Me.TextBox82)
        Me.Controls.Add(Me.TextBox83)
        Me.Controls.Add(Me.TextBox84)
        Me.Controls.Add(Me.TextBox85)
        Me.Controls.Add(Me.TextBox86)
        Me.Controls.Add(Me.TextBox87)
        Me.Controls.Add(Me.TextBox88)
        Me.Controls.Add(Me.TextBox89)
        Me.Controls.Add(Me.TextBox90)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.TextBox59)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Button1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPing"
        Me.Opacity = 0.9R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Canadian Ping Monitor v 2.0"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
