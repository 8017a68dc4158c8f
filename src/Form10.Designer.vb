<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox33 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox35 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox36 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox37 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox38 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox39 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox40 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox41 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox42 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox43 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox44 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox45 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox46 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox47 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox48 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox49 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox50 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox51 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox52 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox54 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox55 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox56 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox58 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox59 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox60 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox61 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox62 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox63 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox64 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox65 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox66 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox67 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox68 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox69 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox70 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox71 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox72 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox73 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox74 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox75 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox76 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox77 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox79 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox80 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox81 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox83 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox84 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox85 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox86 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox87 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox88 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox89 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox90 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox91 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox92 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox93 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox94 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox95 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox96 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox97 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox98 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox99 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox100 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox101 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox102 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox104 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox105 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox106 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox108 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox109 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox110 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox111 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox112 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox113 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox114 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox115 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox116 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox117 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox118 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox119 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox120 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox121 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox122 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox123 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox124 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox125 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox126 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox127 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox129 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox130 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox131 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox133 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox134 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox135 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox136 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox137 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox138 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox139 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox140 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox141 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox142 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox143 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox144 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox145 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox146 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox147 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox148 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox149 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox150 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox151 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox152 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox154 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox155 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox156 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox158 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox159 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox160 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox161 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox162 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox163 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox164 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox165 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox166 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox167 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox168 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox169 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox170 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox171 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox172 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox173 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox174 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox175 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox176 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox177 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox179 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox180 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox181 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox183 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox184 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox185 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox186 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox187 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox188 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox189 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox190 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox191 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox192 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox193 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox194 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox195 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox196 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox197 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox198 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox199 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox200 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox201 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox202 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox7 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox8 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox9 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox10 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox11 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox12 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox13 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox14 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox15 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox16 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox17 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox18 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox19 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox57 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox82 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox107 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox132 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox157 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox182 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox20 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox21 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox22 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox23 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox24 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox25 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox26 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox27 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox28 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox29 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox30 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox31 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox32 As System.Windows.Forms.RichTextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents CoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.ComboBox23 = New System.Windows.Forms.ComboBox
        Me.ComboBox25 = New System.Windows.Forms.ComboBox
        Me.ComboBox28 = New System.Windows.Forms.ComboBox
        Me.ComboBox29 = New System.Windows.Forms.ComboBox
        Me.ComboBox31 = New System.Windows.Forms.ComboBox
        Me.ComboBox33 = New System.Windows.Forms.ComboBox
        Me.ComboBox34 = New System.Windows.Forms.ComboBox
        Me.ComboBox35 = New System.Windows.Forms.ComboBox
        Me.ComboBox36 = New System.Windows.Forms.ComboBox
        Me.ComboBox37 = New System.Windows.Forms.ComboBox
        Me.ComboBox38 = New System.Windows.Forms.ComboBox
        Me.ComboBox39 = New System.Windows.Forms.ComboBox
        Me.ComboBox40 = New System.Windows.Forms.ComboBox
        Me.ComboBox41 = New System.Windows.Forms.ComboBox
        Me.ComboBox42 = New System.Windows.Forms.ComboBox
        Me.ComboBox43 = New System.Windows.Forms.ComboBox
        Me.ComboBox44 = New System.Windows.Forms.ComboBox
        Me.ComboBox45 = New System.Windows.Forms.ComboBox
        Me.ComboBox46 = New System.Windows.Forms.ComboBox
        Me.ComboBox47 = New System.Windows.Forms.ComboBox
        Me.ComboBox48 = New System.Windows.Forms.ComboBox
        Me.ComboBox49 = New System.Windows.Forms.ComboBox
        Me.ComboBox50 = New System.Windows.Forms.ComboBox
        Me.ComboBox51 = New System.Windows.Forms.ComboBox
        Me.ComboBox52 = New System.Windows.Forms.ComboBox
        Me.ComboBox54 = New System.Windows.Forms.ComboBox
        Me.ComboBox55 = New System.Windows.Forms.ComboBox
        Me.ComboBox56 = New System.Windows.Forms.ComboBox
        Me.ComboBox58 = New System.Windows.Forms.ComboBox
        Me.ComboBox59 = New System.Windows.Forms.ComboBox
        Me.ComboBox60 = New System.Windows.Forms.ComboBox
        Me.ComboBox61 = New System.Windows.Forms.ComboBox
        Me.ComboBox62 = New System.Windows.Forms.ComboBox
        Me.ComboBox63 = New System.Windows.Forms.ComboBox
        Me.ComboBox64 = New System.Windows.Forms.ComboBox
        Me.ComboBox65 = New System.Windows.Forms.ComboBox
        Me.ComboBox66 = New System.Windows.Forms.ComboBox
        Me.ComboBox67 = New System.Windows.Forms.ComboBox
        Me.ComboBox68 = New System.Windows.Forms.ComboBox
        Me.ComboBox69 = New System.Windows.Forms.ComboBox
        Me.ComboBox70 = New System.Windows.Forms.ComboBox
        Me.ComboBox71 = New System.Windows.Forms.ComboBox
        Me.ComboBox72 = New System.Windows.Forms.ComboBox
        Me.ComboBox73 = New System.Windows.Forms.ComboBox
        Me.ComboBox74 = New System.Windows.Forms.ComboBox
        Me.ComboBox75 = New System.Windows.Forms.ComboBox
        Me.ComboBox76 = New System.Windows.Forms.ComboBox
        Me.ComboBox77 = New System.Windows.Forms.ComboBox
        Me.ComboBox79 = New System.Windows.Forms.ComboBox
        Me.ComboBox80 = New System.Windows.Forms.ComboBox
        Me.ComboBox81 = New System.Windows.Forms.ComboBox
        Me.ComboBox83 = New System.Windows.Forms.ComboBox
        Me.ComboBox84 = New System.Windows.Forms.ComboBox
        Me.ComboBox85 = New System.Windows.Forms.ComboBox
        Me.ComboBox86 = New System.Windows.Forms.ComboBox
        Me.ComboBox87 = New System.Windows.Forms.ComboBox
        Me.ComboBox88 = New System.Windows.Forms.ComboBox
        Me.ComboBox89 = New System.Windows.Forms.ComboBox
        Me.ComboBox90 = New System.Windows.Forms.ComboBox
        Me.ComboBox91 = New System.Windows.Forms.ComboBox
        Me.ComboBox92 = New System.Windows.Forms.ComboBox
        Me.ComboBox93 = New System.Windows.Forms.ComboBox
        Me.ComboBox94 = New System.Windows.Forms.ComboBox
        Me.ComboBox95 = New System.Windows.Forms.ComboBox
        Me.ComboBox96 = New System.Windows.Forms.ComboBox
        Me.ComboBox97 = New System.Windows.Forms.ComboBox
        Me.ComboBox98 = New System.Windows.Forms.ComboBox
        Me.ComboBox99 = New System.Windows.Forms.ComboBox
        Me.ComboBox100 = New System.Windows.Forms.ComboBox
        Me.ComboBox101 = New System.Windows.Forms.ComboBox
        Me.ComboBox102 = New System.Windows.Forms.ComboBox
        Me.ComboBox104 = New System.Windows.Forms.ComboBox
        Me.ComboBox105 = New System.Windows.Forms.ComboBox
        Me.ComboBox106 = New System.Windows.Forms.ComboBox
        Me.ComboBox108 = New System.Windows.Forms.ComboBox
        Me.ComboBox109 = New System.Windows.Forms.ComboBox
        Me.ComboBox110 = New System.Windows.Forms.ComboBox
        Me.ComboBox111 = New System.Windows.Forms.ComboBox
        Me.ComboBox112 = New System.Windows.Forms.ComboBox
        Me.ComboBox113 = New System.Windows.Forms.ComboBox
        Me.ComboBox114 = New System.Windows.Forms.ComboBox
        Me.ComboBox115 = New System.Windows.Forms.ComboBox
        Me.ComboBox116 = New System.Windows.Forms.ComboBox
        Me.ComboBox117 = New System.Windows.Forms.ComboBox
        Me.ComboBox118 = New System.Windows.Forms.ComboBox
        Me.ComboBox119 = New System.Windows.Forms.ComboBox
        Me.ComboBox120 = New System.Windows.Forms.ComboBox
        Me.ComboBox121 = New System.Windows.Forms.ComboBox
        Me.ComboBox122 = New System.Windows.Forms.ComboBox
        Me.ComboBox123 = New System.Windows.Forms.ComboBox
        Me.ComboBox124 = New System.Windows.Forms.ComboBox
        Me.ComboBox125 = New System.Windows.Forms.ComboBox
        Me.ComboBox126 = New System.Windows.Forms.ComboBox
        Me.ComboBox127 = New System.Windows.Forms.ComboBox
        Me.ComboBox129 = New System.Windows.Forms.ComboBox
        Me.ComboBox130 = New System.Windows.Forms.ComboBox
        Me.ComboBox131 = New System.Windows.Forms.ComboBox
        Me.ComboBox133 = New System.Windows.Forms.ComboBox
        Me.ComboBox134 = New System.Windows.Forms.ComboBox
        Me.ComboBox135 = New System.Windows.Forms.ComboBox
        Me.ComboBox136 = New System.Windows.Forms.ComboBox
        Me.ComboBox137 = New System.Windows.Forms.ComboBox
        Me.ComboBox138 = New System.Windows.Forms.ComboBox
        Me.ComboBox139 = New System.Windows.Forms.ComboBox
        Me.ComboBox140 = New System.Windows.Forms.ComboBox
        Me.ComboBox141 = New System.Windows.Forms.ComboBox
        Me.ComboBox142 = New System.Windows.Forms.ComboBox
        Me.ComboBox143 = New System.Windows.Forms.ComboBox
        Me.ComboBox144 = New System.Windows.Forms.ComboBox
        Me.ComboBox145 = New System.Windows.Forms.ComboBox
        Me.ComboBox146 = New System.Windows.Forms.ComboBox
        Me.ComboBox147 = New System.Windows.Forms.ComboBox
        Me.ComboBox148 = New System.Windows.Forms.ComboBox
        Me.ComboBox149 = New System.Windows.Forms.ComboBox
        Me.ComboBox150 = New System.Windows.Forms.ComboBox
        Me.ComboBox151 = New System.Windows.Forms.ComboBox
        Me.ComboBox152 = New System.Windows.Forms.ComboBox
        Me.ComboBox154 = New System.Windows.Forms.ComboBox
        Me.ComboBox155 = New System.Windows.Forms.ComboBox
        Me.ComboBox156 = New System.Windows.Forms.ComboBox
        Me.ComboBox158 = New System.Windows.Forms.ComboBox
        Me.ComboBox159 = New System.Windows.Forms.ComboBox
        Me.ComboBox160 = New System.Windows.Forms.ComboBox
        Me.ComboBox161 = New System.Windows.Forms.ComboBox
        Me.ComboBox162 = New System.Windows.Forms.ComboBox
        Me.ComboBox163 = New System.Windows.Forms.ComboBox
        Me.ComboBox164 = New System.Windows.Forms.ComboBox
        Me.ComboBox165 = New System.Windows.Forms.ComboBox
        Me.ComboBox166 = New System.Windows.Forms.ComboBox
        Me.ComboBox167 = New System.Windows.Forms.ComboBox
        Me.ComboBox168 = New System.Windows.Forms.ComboBox
        Me.ComboBox169 = New System.Windows.Forms.ComboBox
        Me.ComboBox170 = New System.Windows.Forms.ComboBox
        Me.ComboBox171 = New System.Windows.Forms.ComboBox
        Me.ComboBox172 = New System.Windows.Forms.ComboBox
        Me.ComboBox173 = New System.Windows.Forms.ComboBox
        Me.ComboBox174 = New System.Windows.Forms.ComboBox
        Me.ComboBox175 = New System.Windows.Forms.ComboBox
        Me.ComboBox176 = New System.Windows.Forms.ComboBox
        Me.ComboBox177 = New System.Windows.Forms.ComboBox
        Me.ComboBox179 = New System.Windows.Forms.ComboBox
        Me.ComboBox180 = New System.Windows.Forms.ComboBox
        Me.ComboBox181 = New System.Windows.Forms.ComboBox
        Me.ComboBox183 = New System.Windows.Forms.ComboBox
        Me.ComboBox184 = New System.Windows.Forms.ComboBox
        Me.ComboBox185 = New System.Windows.Forms.ComboBox
        Me.ComboBox186 = New System.Windows.Forms.ComboBox
        Me.ComboBox187 = New System.Windows.Forms.ComboBox
        Me.ComboBox188 = New System.Windows.Forms.ComboBox
        Me.ComboBox189 = New System.Windows.Forms.ComboBox
        Me.ComboBox190 = New System.Windows.Forms.ComboBox
        Me.ComboBox191 = New System.Windows.Forms.ComboBox
        Me.ComboBox192 = New System.Windows.Forms.ComboBox
        Me.ComboBox193 = New System.Windows.Forms.ComboBox
        Me.ComboBox194 = New System.Windows.Forms.ComboBox
        Me.ComboBox195 = New System.Windows.Forms.ComboBox
        Me.ComboBox196 = New System.Windows.Forms.ComboBox
        Me.ComboBox197 = New System.Windows.Forms.ComboBox
        Me.ComboBox198 = New System.Windows.Forms.ComboBox
        Me.ComboBox199 = New System.Windows.Forms.ComboBox
        Me.ComboBox200 = New System.Windows.Forms.ComboBox
        Me.ComboBox201 = New System.Windows.Forms.ComboBox
        Me.ComboBox202 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox10 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox11 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox12 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox13 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox14 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox15 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox16 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox17 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox18 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox19 = New System.Windows.Forms.RichTextBox
        Me.ComboBox24 = New System.Windows.Forms.ComboBox
        Me.ComboBox32 = New System.Windows.Forms.ComboBox
        Me.ComboBox57 = New System.Windows.Forms.ComboBox
        Me.ComboBox82 = New System.Windows.Forms.ComboBox
        Me.ComboBox107 = New System.Windows.Forms.ComboBox
        Me.ComboBox132 = New System.Windows.Forms.ComboBox
        Me.ComboBox157 = New System.Windows.Forms.ComboBox
        Me.ComboBox182 = New System.Windows.Forms.ComboBox
        Me.RichTextBox20 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox21 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox22 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox23 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox24 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox25 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox26 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox27 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox28 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox29 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox30 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox31 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox32 = New System.Windows.Forms.RichTextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton
        Me.CoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox13.Location = New System.Drawing.Point(151, 116)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox13.TabIndex = 40
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox14.Location = New System.Drawing.Point(151, 89)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox14.TabIndex = 41
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox15.Location = New System.Drawing.Point(151, 64)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox15.TabIndex = 42
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox16.Location = New System.Drawing.Point(151, 37)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox16.TabIndex = 43
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox2.Location = New System.Drawing.Point(151, 168)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox2.TabIndex = 48
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox3.Location = New System.Drawing.Point(151, 195)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox3.TabIndex = 47
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox4.Location = New System.Drawing.Point(151, 220)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox4.TabIndex = 46
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox5.Location = New System.Drawing.Point(151, 247)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox5.TabIndex = 45
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox6.Location = New System.Drawing.Point(151, 143)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox6.TabIndex = 44
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox7.Location = New System.Drawing.Point(151, 298)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox7.TabIndex = 53
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox8.Location = New System.Drawing.Point(151, 325)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox8.TabIndex = 52
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox9.Location = New System.Drawing.Point(151, 350)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox9.TabIndex = 51
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox10.Location = New System.Drawing.Point(151, 377)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox10.TabIndex = 50
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox11.Location = New System.Drawing.Point(151, 273)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox11.TabIndex = 49
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox12.Location = New System.Drawing.Point(151, 428)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox12.TabIndex = 58
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox17.Location = New System.Drawing.Point(151, 455)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox17.TabIndex = 57
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox18.Location = New System.Drawing.Point(151, 480)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox18.TabIndex = 56
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox19.Location = New System.Drawing.Point(151, 507)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox19.TabIndex = 55
        '
        'ComboBox20
        '
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox20.Location = New System.Drawing.Point(151, 403)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox20.TabIndex = 54
        '
        'ComboBox21
        '
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox21.Location = New System.Drawing.Point(151, 559)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox21.TabIndex = 63
        '
        'ComboBox22
        '
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox22.Location = New System.Drawing.Point(151, 586)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox22.TabIndex = 62
        '
        'ComboBox23
        '
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox23.Location = New System.Drawing.Point(151, 611)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox23.TabIndex = 61
        '
        'ComboBox25
        '
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox25.Location = New System.Drawing.Point(151, 534)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox25.TabIndex = 59
        '
        'ComboBox28
        '
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox28.Location = New System.Drawing.Point(206, 558)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox28.TabIndex = 93
        '
        'ComboBox29
        '
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox29.Location = New System.Drawing.Point(206, 585)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox29.TabIndex = 92
        '
        'ComboBox31
        '
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox31.Location = New System.Drawing.Point(206, 610)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox31.TabIndex = 91
        '
        'ComboBox33
        '
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox33.Location = New System.Drawing.Point(206, 533)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox33.TabIndex = 89
        '
        'ComboBox34
        '
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox34.Location = New System.Drawing.Point(206, 427)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox34.TabIndex = 88
        '
        'ComboBox35
        '
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox35.Location = New System.Drawing.Point(206, 454)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox35.TabIndex = 87
        '
        'ComboBox36
        '
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox36.Location = New System.Drawing.Point(206, 479)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox36.TabIndex = 86
        '
        'ComboBox37
        '
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox37.Location = New System.Drawing.Point(206, 506)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox37.TabIndex = 85
        '
        'ComboBox38
        '
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox38.Location = New System.Drawing.Point(206, 402)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox38.TabIndex = 84
        '
        'ComboBox39
        '
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox39.Location = New System.Drawing.Point(206, 297)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox39.TabIndex = 83
        '
        'ComboBox40
        '
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox40.Location = New System.Drawing.Point(206, 324)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox40.TabIndex = 82
        '
        'ComboBox41
        '
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox41.Location = New System.Drawing.Point(206, 349)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox41.TabIndex = 81
        '
        'ComboBox42
        '
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox42.Location = New System.Drawing.Point(206, 376)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox42.TabIndex = 80
        '
        'ComboBox43
        '
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox43.Location = New System.Drawing.Point(206, 272)
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox43.TabIndex = 79
        '
        'ComboBox44
        '
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox44.Location = New System.Drawing.Point(206, 167)
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox44.TabIndex = 78
        '
        'ComboBox45
        '
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox45.Location = New System.Drawing.Point(206, 194)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox45.TabIndex = 77
        '
        'ComboBox46
        '
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox46.Location = New System.Drawing.Point(206, 219)
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox46.TabIndex = 76
        '
        'ComboBox47
        '
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox47.Location = New System.Drawing.Point(206, 246)
        Me.ComboBox47.Name = "ComboBox47"
        Me.ComboBox47.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox47.TabIndex = 75
        '
        'ComboBox48
        '
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox48.Location = New System.Drawing.Point(206, 142)
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox48.TabIndex = 74
        '
        'ComboBox49
        '
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox49.Location = New System.Drawing.Point(206, 36)
        Me.ComboBox49.Name = "ComboBox49"
        Me.ComboBox49.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox49.TabIndex = 73
        '
        'ComboBox50
        '
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox50.Location = New System.Drawing.Point(206, 63)
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox50.TabIndex = 72
        '
        'ComboBox51
        '
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox51.Location = New System.Drawing.Point(206, 88)
        Me.ComboBox51.Name = "ComboBox51"
        Me.ComboBox51.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox51.TabIndex = 71
        '
        'ComboBox52
        '
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox52.Location = New System.Drawing.Point(206, 115)
        Me.ComboBox52.Name = "ComboBox52"
        Me.ComboBox52.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox52.TabIndex = 70
        '
        'ComboBox54
        '
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox54.Location = New System.Drawing.Point(261, 557)
        Me.ComboBox54.Name = "ComboBox54"
        Me.ComboBox54.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox54.TabIndex = 118
        '
        'ComboBox55
        '
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox55.Location = New System.Drawing.Point(261, 584)
        Me.ComboBox55.Name = "ComboBox55"
        Me.ComboBox55.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox55.TabIndex = 117
        '
        'ComboBox56
        '
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox56.Location = New System.Drawing.Point(261, 609)
        Me.ComboBox56.Name = "ComboBox56"
        Me.ComboBox56.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox56.TabIndex = 116
        '
        'ComboBox58
        '
        Me.ComboBox58.FormattingEnabled = True
        Me.ComboBox58.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox58.Location = New System.Drawing.Point(261, 532)
        Me.ComboBox58.Name = "ComboBox58"
        Me.ComboBox58.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox58.TabIndex = 114
        '
        'ComboBox59
        '
        Me.ComboBox59.FormattingEnabled = True
        Me.ComboBox59.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox59.Location = New System.Drawing.Point(261, 426)
        Me.ComboBox59.Name = "ComboBox59"
        Me.ComboBox59.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox59.TabIndex = 113
        '
        'ComboBox60
        '
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox60.Location = New System.Drawing.Point(261, 453)
        Me.ComboBox60.Name = "ComboBox60"
        Me.ComboBox60.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox60.TabIndex = 112
        '
        'ComboBox61
        '
        Me.ComboBox61.FormattingEnabled = True
        Me.ComboBox61.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox61.Location = New System.Drawing.Point(261, 478)
        Me.ComboBox61.Name = "ComboBox61"
        Me.ComboBox61.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox61.TabIndex = 111
        '
        'ComboBox62
        '
        Me.ComboBox62.FormattingEnabled = True
        Me.ComboBox62.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox62.Location = New System.Drawing.Point(261, 505)
        Me.ComboBox62.Name = "ComboBox62"
        Me.ComboBox62.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox62.TabIndex = 110
        '
        'ComboBox63
        '
        Me.ComboBox63.FormattingEnabled = True
        Me.ComboBox63.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox63.Location = New System.Drawing.Point(261, 401)
        Me.ComboBox63.Name = "ComboBox63"
        Me.ComboBox63.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox63.TabIndex = 109
        '
        'ComboBox64
        '
        Me.ComboBox64.FormattingEnabled = True
        Me.ComboBox64.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox64.Location = New System.Drawing.Point(261, 296)
        Me.ComboBox64.Name = "ComboBox64"
        Me.ComboBox64.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox64.TabIndex = 108
        '
        'ComboBox65
        '
        Me.ComboBox65.FormattingEnabled = True
        Me.ComboBox65.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox65.Location = New System.Drawing.Point(261, 323)
        Me.ComboBox65.Name = "ComboBox65"
        Me.ComboBox65.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox65.TabIndex = 107
        '
        'ComboBox66
        '
        Me.ComboBox66.FormattingEnabled = True
        Me.ComboBox66.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox66.Location = New System.Drawing.Point(261, 348)
        Me.ComboBox66.Name = "ComboBox66"
        Me.ComboBox66.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox66.TabIndex = 106
        '
        'ComboBox67
        '
        Me.ComboBox67.FormattingEnabled = True
        Me.ComboBox67.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox67.Location = New System.Drawing.Point(261, 375)
        Me.ComboBox67.Name = "ComboBox67"
        Me.ComboBox67.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox67.TabIndex = 105
        '
        'ComboBox68
        '
        Me.ComboBox68.FormattingEnabled = True
        Me.ComboBox68.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox68.Location = New System.Drawing.Point(261, 271)
        Me.ComboBox68.Name = "ComboBox68"
        Me.ComboBox68.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox68.TabIndex = 104
        '
        'ComboBox69
        '
        Me.ComboBox69.FormattingEnabled = True
        Me.ComboBox69.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox69.Location = New System.Drawing.Point(261, 166)
        Me.ComboBox69.Name = "ComboBox69"
        Me.ComboBox69.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox69.TabIndex = 103
        '
        'ComboBox70
        '
        Me.ComboBox70.FormattingEnabled = True
        Me.ComboBox70.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox70.Location = New System.Drawing.Point(261, 193)
        Me.ComboBox70.Name = "ComboBox70"
        Me.ComboBox70.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox70.TabIndex = 102
        '
        'ComboBox71
        '
        Me.ComboBox71.FormattingEnabled = True
        Me.ComboBox71.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox71.Location = New System.Drawing.Point(261, 218)
        Me.ComboBox71.Name = "ComboBox71"
        Me.ComboBox71.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox71.TabIndex = 101
        '
        'ComboBox72
        '
        Me.ComboBox72.FormattingEnabled = True
        Me.ComboBox72.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox72.Location = New System.Drawing.Point(261, 245)
        Me.ComboBox72.Name = "ComboBox72"
        Me.ComboBox72.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox72.TabIndex = 100
        '
        'ComboBox73
        '
        Me.ComboBox73.FormattingEnabled = True
        Me.ComboBox73.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox73.Location = New System.Drawing.Point(261, 141)
        Me.ComboBox73.Name = "ComboBox73"
        Me.ComboBox73.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox73.TabIndex = 99
        '
        'ComboBox74
        '
        Me.ComboBox74.FormattingEnabled = True
        Me.ComboBox74.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox74.Location = New System.Drawing.Point(261, 35)
        Me.ComboBox74.Name = "ComboBox74"
        Me.ComboBox74.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox74.TabIndex = 98
        '
        'ComboBox75
        '
        Me.ComboBox75.FormattingEnabled = True
        Me.ComboBox75.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox75.Location = New System.Drawing.Point(261, 62)
        Me.ComboBox75.Name = "ComboBox75"
        Me.ComboBox75.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox75.TabIndex = 97
        '
        'ComboBox76
        '
        Me.ComboBox76.FormattingEnabled = True
        Me.ComboBox76.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox76.Location = New System.Drawing.Point(261, 87)
        Me.ComboBox76.Name = "ComboBox76"
        Me.ComboBox76.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox76.TabIndex = 96
        '
        'ComboBox77
        '
        Me.ComboBox77.FormattingEnabled = True
        Me.ComboBox77.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox77.Location = New System.Drawing.Point(261, 114)
        Me.ComboBox77.Name = "ComboBox77"
        Me.ComboBox77.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox77.TabIndex = 95
        '
        'ComboBox79
        '
        Me.ComboBox79.FormattingEnabled = True
        Me.ComboBox79.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox79.Location = New System.Drawing.Point(316, 557)
        Me.ComboBox79.Name = "ComboBox79"
        Me.ComboBox79.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox79.TabIndex = 143
        '
        'ComboBox80
        '
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox80.Location = New System.Drawing.Point(316, 584)
        Me.ComboBox80.Name = "ComboBox80"
        Me.ComboBox80.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox80.TabIndex = 142
        '
        'ComboBox81
        '
        Me.ComboBox81.FormattingEnabled = True
        Me.ComboBox81.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox81.Location = New System.Drawing.Point(316, 609)
        Me.ComboBox81.Name = "ComboBox81"
        Me.ComboBox81.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox81.TabIndex = 141
        '
        'ComboBox83
        '
        Me.ComboBox83.FormattingEnabled = True
        Me.ComboBox83.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox83.Location = New System.Drawing.Point(316, 532)
        Me.ComboBox83.Name = "ComboBox83"
        Me.ComboBox83.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox83.TabIndex = 139
        '
        'ComboBox84
        '
        Me.ComboBox84.FormattingEnabled = True
        Me.ComboBox84.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox84.Location = New System.Drawing.Point(316, 426)
        Me.ComboBox84.Name = "ComboBox84"
        Me.ComboBox84.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox84.TabIndex = 138
        '
        'ComboBox85
        '
        Me.ComboBox85.FormattingEnabled = True
        Me.ComboBox85.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox85.Location = New System.Drawing.Point(316, 453)
        Me.ComboBox85.Name = "ComboBox85"
        Me.ComboBox85.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox85.TabIndex = 137
        '
        'ComboBox86
        '
        Me.ComboBox86.FormattingEnabled = True
        Me.ComboBox86.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox86.Location = New System.Drawing.Point(316, 478)
        Me.ComboBox86.Name = "ComboBox86"
        Me.ComboBox86.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox86.TabIndex = 136
        '
        'ComboBox87
        '
        Me.ComboBox87.FormattingEnabled = True
        Me.ComboBox87.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox87.Location = New System.Drawing.Point(316, 505)
        Me.ComboBox87.Name = "ComboBox87"
        Me.ComboBox87.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox87.TabIndex = 135
        '
        'ComboBox88
        '
        Me.ComboBox88.FormattingEnabled = True
        Me.ComboBox88.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox88.Location = New System.Drawing.Point(316, 401)
        Me.ComboBox88.Name = "ComboBox88"
        Me.ComboBox88.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox88.TabIndex = 134
        '
        'ComboBox89
        '
        Me.ComboBox89.FormattingEnabled = True
        Me.ComboBox89.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox89.Location = New System.Drawing.Point(316, 296)
        Me.ComboBox89.Name = "ComboBox89"
        Me.ComboBox89.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox89.TabIndex = 133
        '
        'ComboBox90
        '
        Me.ComboBox90.FormattingEnabled = True
        Me.ComboBox90.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox90.Location = New System.Drawing.Point(316, 323)
        Me.ComboBox90.Name = "ComboBox90"
        Me.ComboBox90.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox90.TabIndex = 132
        '
        'ComboBox91
        '
        Me.ComboBox91.FormattingEnabled = True
        Me.ComboBox91.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox91.Location = New System.Drawing.Point(316, 348)
        Me.ComboBox91.Name = "ComboBox91"
        Me.ComboBox91.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox91.TabIndex = 131
        '
        'ComboBox92
        '
        Me.ComboBox92.FormattingEnabled = True
        Me.ComboBox92.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox92.Location = New System.Drawing.Point(316, 375)
        Me.ComboBox92.Name = "ComboBox92"
        Me.ComboBox92.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox92.TabIndex = 130
        '
        'ComboBox93
        '
        Me.ComboBox93.FormattingEnabled = True
        Me.ComboBox93.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox93.Location = New System.Drawing.Point(316, 271)
        Me.ComboBox93.Name = "ComboBox93"
        Me.ComboBox93.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox93.TabIndex = 129
        '
        'ComboBox94
        '
        Me.ComboBox94.FormattingEnabled = True
        Me.ComboBox94.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox94.Location = New System.Drawing.Point(316, 166)
        Me.ComboBox94.Name = "ComboBox94"
        Me.ComboBox94.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox94.TabIndex = 128
        '
        'ComboBox95
        '
        Me.ComboBox95.FormattingEnabled = True
        Me.ComboBox95.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox95.Location = New System.Drawing.Point(316, 193)
        Me.ComboBox95.Name = "ComboBox95"
        Me.ComboBox95.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox95.TabIndex = 127
        '
        'ComboBox96
        '
        Me.ComboBox96.FormattingEnabled = True
        Me.ComboBox96.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox96.Location = New System.Drawing.Point(316, 218)
        Me.ComboBox96.Name = "ComboBox96"
        Me.ComboBox96.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox96.TabIndex = 126
        '
        'ComboBox97
        '
        Me.ComboBox97.FormattingEnabled = True
        Me.ComboBox97.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox97.Location = New System.Drawing.Point(316, 245)
        Me.ComboBox97.Name = "ComboBox97"
        Me.ComboBox97.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox97.TabIndex = 125
        '
        'ComboBox98
        '
        Me.ComboBox98.FormattingEnabled = True
        Me.ComboBox98.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox98.Location = New System.Drawing.Point(316, 141)
        Me.ComboBox98.Name = "ComboBox98"
        Me.ComboBox98.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox98.TabIndex = 124
        '
        'ComboBox99
        '
        Me.ComboBox99.FormattingEnabled = True
        Me.ComboBox99.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox99.Location = New System.Drawing.Point(316, 35)
        Me.ComboBox99.Name = "ComboBox99"
        Me.ComboBox99.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox99.TabIndex = 123
        '
        'ComboBox100
        '
        Me.ComboBox100.FormattingEnabled = True
        Me.ComboBox100.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox100.Location = New System.Drawing.Point(316, 62)
        Me.ComboBox100.Name = "ComboBox100"
        Me.ComboBox100.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox100.TabIndex = 122
        '
        'ComboBox101
        '
        Me.ComboBox101.FormattingEnabled = True
        Me.ComboBox101.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox101.Location = New System.Drawing.Point(316, 87)
        Me.ComboBox101.Name = "ComboBox101"
        Me.ComboBox101.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox101.TabIndex = 121
        '
        'ComboBox102
        '
        Me.ComboBox102.FormattingEnabled = True
        Me.ComboBox102.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox102.Location = New System.Drawing.Point(316, 114)
        Me.ComboBox102.Name = "ComboBox102"
        Me.ComboBox102.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox102.TabIndex = 120
        '
        'ComboBox104
        '
        Me.ComboBox104.FormattingEnabled = True
        Me.ComboBox104.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox104.Location = New System.Drawing.Point(371, 557)
        Me.ComboBox104.Name = "ComboBox104"
        Me.ComboBox104.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox104.TabIndex = 168
        '
        'ComboBox105
        '
        Me.ComboBox105.FormattingEnabled = True
        Me.ComboBox105.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox105.Location = New System.Drawing.Point(371, 584)
        Me.ComboBox105.Name = "ComboBox105"
        Me.ComboBox105.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox105.TabIndex = 167
        '
        'ComboBox106
        '
        Me.ComboBox106.FormattingEnabled = True
        Me.ComboBox106.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox106.Location = New System.Drawing.Point(371, 609)
        Me.ComboBox106.Name = "ComboBox106"
        Me.ComboBox106.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox106.TabIndex = 166
        '
        'ComboBox108
        '
        Me.ComboBox108.FormattingEnabled = True
        Me.ComboBox108.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox108.Location = New System.Drawing.Point(371, 532)
        Me.ComboBox108.Name = "ComboBox108"
        Me.ComboBox108.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox108.TabIndex = 164
        '
        'ComboBox109
        '
        Me.ComboBox109.FormattingEnabled = True
        Me.ComboBox109.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox109.Location = New System.Drawing.Point(371, 426)
        Me.ComboBox109.Name = "ComboBox109"
        Me.ComboBox109.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox109.TabIndex = 163
        '
        'ComboBox110
        '
        Me.ComboBox110.FormattingEnabled = True
        Me.ComboBox110.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox110.Location = New System.Drawing.Point(371, 453)
        Me.ComboBox110.Name = "ComboBox110"
        Me.ComboBox110.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox110.TabIndex = 162
        '
        'ComboBox111
        '
        Me.ComboBox111.FormattingEnabled = True
        Me.ComboBox111.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox111.Location = New System.Drawing.Point(371, 478)
        Me.ComboBox111.Name = "ComboBox111"
        Me.ComboBox111.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox111.TabIndex = 161
        '
        'ComboBox112
        '
        Me.ComboBox112.FormattingEnabled = True
        Me.ComboBox112.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox112.Location = New System.Drawing.Point(371, 505)
        Me.ComboBox112.Name = "ComboBox112"
        Me.ComboBox112.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox112.TabIndex = 160
        '
        'ComboBox113
        '
        Me.ComboBox113.FormattingEnabled = True
        Me.ComboBox113.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox113.Location = New System.Drawing.Point(371, 401)
        Me.ComboBox113.Name = "ComboBox113"
        Me.ComboBox113.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox113.TabIndex = 159
        '
        'ComboBox114
        '
        Me.ComboBox114.FormattingEnabled = True
        Me.ComboBox114.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox114.Location = New System.Drawing.Point(371, 296)
        Me.ComboBox114.Name = "ComboBox114"
        Me.ComboBox114.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox114.TabIndex = 158
        '
        'ComboBox115
        '
        Me.ComboBox115.FormattingEnabled = True
        Me.ComboBox115.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox115.Location = New System.Drawing.Point(371, 323)
        Me.ComboBox115.Name = "ComboBox115"
        Me.ComboBox115.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox115.TabIndex = 157
        '
        'ComboBox116
        '
        Me.ComboBox116.FormattingEnabled = True
        Me.ComboBox116.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox116.Location = New System.Drawing.Point(371, 348)
        Me.ComboBox116.Name = "ComboBox116"
        Me.ComboBox116.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox116.TabIndex = 156
        '
        'ComboBox117
        '
        Me.ComboBox117.FormattingEnabled = True
        Me.ComboBox117.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox117.Location = New System.Drawing.Point(371, 375)
        Me.ComboBox117.Name = "ComboBox117"
        Me.ComboBox117.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox117.TabIndex = 155
        '
        'ComboBox118
        '
        Me.ComboBox118.FormattingEnabled = True
        Me.ComboBox118.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox118.Location = New System.Drawing.Point(371, 271)
        Me.ComboBox118.Name = "ComboBox118"
        Me.ComboBox118.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox118.TabIndex = 154
        '
        'ComboBox119
        '
        Me.ComboBox119.FormattingEnabled = True
        Me.ComboBox119.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox119.Location = New System.Drawing.Point(371, 166)
        Me.ComboBox119.Name = "ComboBox119"
        Me.ComboBox119.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox119.TabIndex = 153
        '
        'ComboBox120
        '
        Me.ComboBox120.FormattingEnabled = True
        Me.ComboBox120.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox120.Location = New System.Drawing.Point(371, 193)
        Me.ComboBox120.Name = "ComboBox120"
        Me.ComboBox120.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox120.TabIndex = 152
        '
        'ComboBox121
        '
        Me.ComboBox121.FormattingEnabled = True
        Me.ComboBox121.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox121.Location = New System.Drawing.Point(371, 218)
        Me.ComboBox121.Name = "ComboBox121"
        Me.ComboBox121.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox121.TabIndex = 151
        '
        'ComboBox122
        '
        Me.ComboBox122.FormattingEnabled = True
        Me.ComboBox122.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox122.Location = New System.Drawing.Point(371, 245)
        Me.ComboBox122.Name = "ComboBox122"
        Me.ComboBox122.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox122.TabIndex = 150
        '
        'ComboBox123
        '
        Me.ComboBox123.FormattingEnabled = True
        Me.ComboBox123.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox123.Location = New System.Drawing.Point(371, 141)
        Me.ComboBox123.Name = "ComboBox123"
        Me.ComboBox123.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox123.TabIndex = 149
        '
        'ComboBox124
        '
        Me.ComboBox124.FormattingEnabled = True
        Me.ComboBox124.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox124.Location = New System.Drawing.Point(371, 35)
        Me.ComboBox124.Name = "ComboBox124"
        Me.ComboBox124.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox124.TabIndex = 148
        '
        'ComboBox125
        '
        Me.ComboBox125.FormattingEnabled = True
        Me.ComboBox125.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox125.Location = New System.Drawing.Point(371, 62)
        Me.ComboBox125.Name = "ComboBox125"
        Me.ComboBox125.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox125.TabIndex = 147
        '
        'ComboBox126
        '
        Me.ComboBox126.FormattingEnabled = True
        Me.ComboBox126.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox126.Location = New System.Drawing.Point(371, 87)
        Me.ComboBox126.Name = "ComboBox126"
        Me.ComboBox126.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox126.TabIndex = 146
        '
        'ComboBox127
        '
        Me.ComboBox127.FormattingEnabled = True
        Me.ComboBox127.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox127.Location = New System.Drawing.Point(371, 114)
        Me.ComboBox127.Name = "ComboBox127"
        Me.ComboBox127.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox127.TabIndex = 145
        '
        'ComboBox129
        '
        Me.ComboBox129.FormattingEnabled = True
        Me.ComboBox129.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox129.Location = New System.Drawing.Point(426, 557)
        Me.ComboBox129.Name = "ComboBox129"
        Me.ComboBox129.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox129.TabIndex = 193
        '
        'ComboBox130
        '
        Me.ComboBox130.FormattingEnabled = True
        Me.ComboBox130.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox130.Location = New System.Drawing.Point(426, 584)
        Me.ComboBox130.Name = "ComboBox130"
        Me.ComboBox130.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox130.TabIndex = 192
        '
        'ComboBox131
        '
        Me.ComboBox131.FormattingEnabled = True
        Me.ComboBox131.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox131.Location = New System.Drawing.Point(426, 609)
        Me.ComboBox131.Name = "ComboBox131"
        Me.ComboBox131.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox131.TabIndex = 191
        '
        'ComboBox133
        '
        Me.ComboBox133.FormattingEnabled = True
        Me.ComboBox133.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox133.Location = New System.Drawing.Point(426, 532)
        Me.ComboBox133.Name = "ComboBox133"
        Me.ComboBox133.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox133.TabIndex = 189
        '
        'ComboBox134
        '
        Me.ComboBox134.FormattingEnabled = True
        Me.ComboBox134.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox134.Location = New System.Drawing.Point(426, 426)
        Me.ComboBox134.Name = "ComboBox134"
        Me.ComboBox134.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox134.TabIndex = 188
        '
        'ComboBox135
        '
        Me.ComboBox135.FormattingEnabled = True
        Me.ComboBox135.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox135.Location = New System.Drawing.Point(426, 453)
        Me.ComboBox135.Name = "ComboBox135"
        Me.ComboBox135.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox135.TabIndex = 187
        '
        'ComboBox136
        '
        Me.ComboBox136.FormattingEnabled = True
        Me.ComboBox136.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox136.Location = New System.Drawing.Point(426, 478)
        Me.ComboBox136.Name = "ComboBox136"
        Me.ComboBox136.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox136.TabIndex = 186
        '
        'ComboBox137
        '
        Me.ComboBox137.FormattingEnabled = True
        Me.ComboBox137.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox137.Location = New System.Drawing.Point(426, 505)
        Me.ComboBox137.Name = "ComboBox137"
        Me.ComboBox137.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox137.TabIndex = 185
        '
        'ComboBox138
        '
        Me.ComboBox138.FormattingEnabled = True
        Me.ComboBox138.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox138.Location = New System.Drawing.Point(426, 401)
        Me.ComboBox138.Name = "ComboBox138"
        Me.ComboBox138.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox138.TabIndex = 184
        '
        'ComboBox139
        '
        Me.ComboBox139.FormattingEnabled = True
        Me.ComboBox139.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox139.Location = New System.Drawing.Point(426, 296)
        Me.ComboBox139.Name = "ComboBox139"
        Me.ComboBox139.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox139.TabIndex = 183
        '
        'ComboBox140
        '
        Me.ComboBox140.FormattingEnabled = True
        Me.ComboBox140.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox140.Location = New System.Drawing.Point(426, 323)
        Me.ComboBox140.Name = "ComboBox140"
        Me.ComboBox140.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox140.TabIndex = 182
        '
        'ComboBox141
        '
        Me.ComboBox141.FormattingEnabled = True
        Me.ComboBox141.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox141.Location = New System.Drawing.Point(426, 348)
        Me.ComboBox141.Name = "ComboBox141"
        Me.ComboBox141.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox141.TabIndex = 181
        '
        'ComboBox142
        '
        Me.ComboBox142.FormattingEnabled = True
        Me.ComboBox142.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox142.Location = New System.Drawing.Point(426, 375)
        Me.ComboBox142.Name = "ComboBox142"
        Me.ComboBox142.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox142.TabIndex = 180
        '
        'ComboBox143
        '
        Me.ComboBox143.FormattingEnabled = True
        Me.ComboBox143.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox143.Location = New System.Drawing.Point(426, 271)
        Me.ComboBox143.Name = "ComboBox143"
        Me.ComboBox143.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox143.TabIndex = 179
        '
        'ComboBox144
        '
        Me.ComboBox144.FormattingEnabled = True
        Me.ComboBox144.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox144.Location = New System.Drawing.Point(426, 166)
        Me.ComboBox144.Name = "ComboBox144"
        Me.ComboBox144.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox144.TabIndex = 178
        '
        'ComboBox145
        '
        Me.ComboBox145.FormattingEnabled = True
        Me.ComboBox145.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox145.Location = New System.Drawing.Point(426, 193)
        Me.ComboBox145.Name = "ComboBox145"
        Me.ComboBox145.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox145.TabIndex = 177
        '
        'ComboBox146
        '
        Me.ComboBox146.FormattingEnabled = True
        Me.ComboBox146.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox146.Location = New System.Drawing.Point(426, 218)
        Me.ComboBox146.Name = "ComboBox146"
        Me.ComboBox146.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox146.TabIndex = 176
        '
        'ComboBox147
        '
        Me.ComboBox147.FormattingEnabled = True
        Me.ComboBox147.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox147.Location = New System.Drawing.Point(426, 245)
        Me.ComboBox147.Name = "ComboBox147"
        Me.ComboBox147.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox147.TabIndex = 175
        '
        'ComboBox148
        '
        Me.ComboBox148.FormattingEnabled = True
        Me.ComboBox148.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox148.Location = New System.Drawing.Point(426, 141)
        Me.ComboBox148.Name = "ComboBox148"
        Me.ComboBox148.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox148.TabIndex = 174
        '
        'ComboBox149
        '
        Me.ComboBox149.FormattingEnabled = True
        Me.ComboBox149.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox149.Location = New System.Drawing.Point(426, 35)
        Me.ComboBox149.Name = "ComboBox149"
        Me.ComboBox149.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox149.TabIndex = 173
        '
        'ComboBox150
        '
        Me.ComboBox150.FormattingEnabled = True
        Me.ComboBox150.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox150.Location = New System.Drawing.Point(426, 62)
        Me.ComboBox150.Name = "ComboBox150"
        Me.ComboBox150.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox150.TabIndex = 172
        '
        'ComboBox151
        '
        Me.ComboBox151.FormattingEnabled = True
        Me.ComboBox151.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox151.Location = New System.Drawing.Point(426, 87)
        Me.ComboBox151.Name = "ComboBox151"
        Me.ComboBox151.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox151.TabIndex = 171
        '
        'ComboBox152
        '
        Me.ComboBox152.FormattingEnabled = True
        Me.ComboBox152.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox152.Location = New System.Drawing.Point(426, 114)
        Me.ComboBox152.Name = "ComboBox152"
        Me.ComboBox152.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox152.TabIndex = 170
        '
        'ComboBox154
        '
        Me.ComboBox154.FormattingEnabled = True
        Me.ComboBox154.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox154.Location = New System.Drawing.Point(481, 557)
        Me.ComboBox154.Name = "ComboBox154"
        Me.ComboBox154.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox154.TabIndex = 218
        '
        'ComboBox155
        '
        Me.ComboBox155.FormattingEnabled = True
        Me.ComboBox155.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox155.Location = New System.Drawing.Point(481, 584)
        Me.ComboBox155.Name = "ComboBox155"
        Me.ComboBox155.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox155.TabIndex = 217
        '
        'ComboBox156
        '
        Me.ComboBox156.FormattingEnabled = True
        Me.ComboBox156.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox156.Location = New System.Drawing.Point(481, 609)
        Me.ComboBox156.Name = "ComboBox156"
        Me.ComboBox156.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox156.TabIndex = 216
        '
        'ComboBox158
        '
        Me.ComboBox158.FormattingEnabled = True
        Me.ComboBox158.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox158.Location = New System.Drawing.Point(481, 532)
        Me.ComboBox158.Name = "ComboBox158"
        Me.ComboBox158.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox158.TabIndex = 214
        '
        'ComboBox159
        '
        Me.ComboBox159.FormattingEnabled = True
        Me.ComboBox159.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox159.Location = New System.Drawing.Point(481, 426)
        Me.ComboBox159.Name = "ComboBox159"
        Me.ComboBox159.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox159.TabIndex = 213
        '
        'ComboBox160
        '
        Me.ComboBox160.FormattingEnabled = True
        Me.ComboBox160.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox160.Location = New System.Drawing.Point(481, 453)
        Me.ComboBox160.Name = "ComboBox160"
        Me.ComboBox160.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox160.TabIndex = 212
        '
        'ComboBox161
        '
        Me.ComboBox161.FormattingEnabled = True
        Me.ComboBox161.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox161.Location = New System.Drawing.Point(481, 478)
        Me.ComboBox161.Name = "ComboBox161"
        Me.ComboBox161.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox161.TabIndex = 211
        '
        'ComboBox162
        '
        Me.ComboBox162.FormattingEnabled = True
        Me.ComboBox162.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox162.Location = New System.Drawing.Point(481, 505)
        Me.ComboBox162.Name = "ComboBox162"
        Me.ComboBox162.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox162.TabIndex = 210
        '
        'ComboBox163
        '
        Me.ComboBox163.FormattingEnabled = True
        Me.ComboBox163.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox163.Location = New System.Drawing.Point(481, 401)
        Me.ComboBox163.Name = "ComboBox163"
        Me.ComboBox163.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox163.TabIndex = 209
        '
        'ComboBox164
        '
        Me.ComboBox164.FormattingEnabled = True
        Me.ComboBox164.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox164.Location = New System.Drawing.Point(481, 296)
        Me.ComboBox164.Name = "ComboBox164"
        Me.ComboBox164.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox164.TabIndex = 208
        '
        'ComboBox165
        '
        Me.ComboBox165.FormattingEnabled = True
        Me.ComboBox165.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox165.Location = New System.Drawing.Point(481, 323)
        Me.ComboBox165.Name = "ComboBox165"
        Me.ComboBox165.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox165.TabIndex = 207
        '
        'ComboBox166
        '
        Me.ComboBox166.FormattingEnabled = True
        Me.ComboBox166.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox166.Location = New System.Drawing.Point(481, 348)
        Me.ComboBox166.Name = "ComboBox166"
        Me.ComboBox166.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox166.TabIndex = 206
        '
        'ComboBox167
        '
        Me.ComboBox167.FormattingEnabled = True
        Me.ComboBox167.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox167.Location = New System.Drawing.Point(481, 375)
        Me.ComboBox167.Name = "ComboBox167"
        Me.ComboBox167.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox167.TabIndex = 205
        '
        'ComboBox168
        '
        Me.ComboBox168.FormattingEnabled = True
        Me.ComboBox168.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox168.Location = New System.Drawing.Point(481, 271)
        Me.ComboBox168.Name = "ComboBox168"
        Me.ComboBox168.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox168.TabIndex = 204
        '
        'ComboBox169
        '
        Me.ComboBox169.FormattingEnabled = True
        Me.ComboBox169.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox169.Location = New System.Drawing.Point(481, 166)
        Me.ComboBox169.Name = "ComboBox169"
        Me.ComboBox169.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox169.TabIndex = 203
        '
        'ComboBox170
        '
        Me.ComboBox170.FormattingEnabled = True
        Me.ComboBox170.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox170.Location = New System.Drawing.Point(481, 193)
        Me.ComboBox170.Name = "ComboBox170"
        Me.ComboBox170.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox170.TabIndex = 202
        '
        'ComboBox171
        '
        Me.ComboBox171.FormattingEnabled = True
        Me.ComboBox171.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox171.Location = New System.Drawing.Point(481, 218)
        Me.ComboBox171.Name = "ComboBox171"
        Me.ComboBox171.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox171.TabIndex = 201
        '
        'ComboBox172
        '
        Me.ComboBox172.FormattingEnabled = True
        Me.ComboBox172.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox172.Location = New System.Drawing.Point(481, 245)
        Me.ComboBox172.Name = "ComboBox172"
        Me.ComboBox172.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox172.TabIndex = 200
        '
        'ComboBox173
        '
        Me.ComboBox173.FormattingEnabled = True
        Me.ComboBox173.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox173.Location = New System.Drawing.Point(481, 141)
        Me.ComboBox173.Name = "ComboBox173"
        Me.ComboBox173.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox173.TabIndex = 199
        '
        'ComboBox174
        '
        Me.ComboBox174.FormattingEnabled = True
        Me.ComboBox174.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox174.Location = New System.Drawing.Point(481, 35)
        Me.ComboBox174.Name = "ComboBox174"
        Me.ComboBox174.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox174.TabIndex = 198
        '
        'ComboBox175
        '
        Me.ComboBox175.FormattingEnabled = True
        Me.ComboBox175.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox175.Location = New System.Drawing.Point(481, 62)
        Me.ComboBox175.Name = "ComboBox175"
        Me.ComboBox175.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox175.TabIndex = 197
        '
        'ComboBox176
        '
        Me.ComboBox176.FormattingEnabled = True
        Me.ComboBox176.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox176.Location = New System.Drawing.Point(481, 87)
        Me.ComboBox176.Name = "ComboBox176"
        Me.ComboBox176.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox176.TabIndex = 196
        '
        'ComboBox177
        '
        Me.ComboBox177.FormattingEnabled = True
        Me.ComboBox177.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox177.Location = New System.Drawing.Point(481, 114)
        Me.ComboBox177.Name = "ComboBox177"
        Me.ComboBox177.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox177.TabIndex = 195
        '
        'ComboBox179
        '
        Me.ComboBox179.FormattingEnabled = True
        Me.ComboBox179.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox179.Location = New System.Drawing.Point(536, 557)
        Me.ComboBox179.Name = "ComboBox179"
        Me.ComboBox179.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox179.TabIndex = 243
        '
        'ComboBox180
        '
        Me.ComboBox180.FormattingEnabled = True
        Me.ComboBox180.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox180.Location = New System.Drawing.Point(536, 584)
        Me.ComboBox180.Name = "ComboBox180"
        Me.ComboBox180.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox180.TabIndex = 242
        '
        'ComboBox181
        '
        Me.ComboBox181.FormattingEnabled = True
        Me.ComboBox181.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox181.Location = New System.Drawing.Point(536, 609)
        Me.ComboBox181.Name = "ComboBox181"
        Me.ComboBox181.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox181.TabIndex = 241
        '
        'ComboBox183
        '
        Me.ComboBox183.FormattingEnabled = True
        Me.ComboBox183.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox183.Location = New System.Drawing.Point(536, 532)
        Me.ComboBox183.Name = "ComboBox183"
        Me.ComboBox183.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox183.TabIndex = 239
        '
        'ComboBox184
        '
        Me.ComboBox184.FormattingEnabled = True
        Me.ComboBox184.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox184.Location = New System.Drawing.Point(536, 426)
        Me.ComboBox184.Name = "ComboBox184"
        Me.ComboBox184.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox184.TabIndex = 238
        '
        'ComboBox185
        '
        Me.ComboBox185.FormattingEnabled = True
        Me.ComboBox185.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox185.Location = New System.Drawing.Point(536, 453)
        Me.ComboBox185.Name = "ComboBox185"
        Me.ComboBox185.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox185.TabIndex = 237
        '
        'ComboBox186
        '
        Me.ComboBox186.FormattingEnabled = True
        Me.ComboBox186.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox186.Location = New System.Drawing.Point(536, 478)
        Me.ComboBox186.Name = "ComboBox186"
        Me.ComboBox186.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox186.TabIndex = 236
        '
        'ComboBox187
        '
        Me.ComboBox187.FormattingEnabled = True
        Me.ComboBox187.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox187.Location = New System.Drawing.Point(536, 505)
        Me.ComboBox187.Name = "ComboBox187"
        Me.ComboBox187.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox187.TabIndex = 235
        '
        'ComboBox188
        '
        Me.ComboBox188.FormattingEnabled = True
        Me.ComboBox188.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox188.Location = New System.Drawing.Point(536, 401)
        Me.ComboBox188.Name = "ComboBox188"
        Me.ComboBox188.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox188.TabIndex = 234
        '
        'ComboBox189
        '
        Me.ComboBox189.FormattingEnabled = True
        Me.ComboBox189.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox189.Location = New System.Drawing.Point(536, 296)
        Me.ComboBox189.Name = "ComboBox189"
        Me.ComboBox189.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox189.TabIndex = 233
        '
        'ComboBox190
        '
        Me.ComboBox190.FormattingEnabled = True
        Me.ComboBox190.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox190.Location = New System.Drawing.Point(536, 323)
        Me.ComboBox190.Name = "ComboBox190"
        Me.ComboBox190.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox190.TabIndex = 232
        '
        'ComboBox191
        '
        Me.ComboBox191.FormattingEnabled = True
        Me.ComboBox191.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox191.Location = New System.Drawing.Point(536, 348)
        Me.ComboBox191.Name = "ComboBox191"
        Me.ComboBox191.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox191.TabIndex = 231
        '
        'ComboBox192
        '
        Me.ComboBox192.FormattingEnabled = True
        Me.ComboBox192.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox192.Location = New System.Drawing.Point(536, 375)
        Me.ComboBox192.Name = "ComboBox192"
        Me.ComboBox192.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox192.TabIndex = 230
        '
        'ComboBox193
        '
        Me.ComboBox193.FormattingEnabled = True
        Me.ComboBox193.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox193.Location = New System.Drawing.Point(536, 271)
        Me.ComboBox193.Name = "ComboBox193"
        Me.ComboBox193.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox193.TabIndex = 229
        '
        'ComboBox194
        '
        Me.ComboBox194.FormattingEnabled = True
        Me.ComboBox194.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox194.Location = New System.Drawing.Point(536, 166)
        Me.ComboBox194.Name = "ComboBox194"
        Me.ComboBox194.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox194.TabIndex = 228
        '
        'ComboBox195
        '
        Me.ComboBox195.FormattingEnabled = True
        Me.ComboBox195.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox195.Location = New System.Drawing.Point(536, 193)
        Me.ComboBox195.Name = "ComboBox195"
        Me.ComboBox195.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox195.TabIndex = 227
        '
        'ComboBox196
        '
        Me.ComboBox196.FormattingEnabled = True
        Me.ComboBox196.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox196.Location = New System.Drawing.Point(536, 218)
        Me.ComboBox196.Name = "ComboBox196"
        Me.ComboBox196.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox196.TabIndex = 226
        '
        'ComboBox197
        '
        Me.ComboBox197.FormattingEnabled = True
        Me.ComboBox197.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox197.Location = New System.Drawing.Point(536, 245)
        Me.ComboBox197.Name = "ComboBox197"
        Me.ComboBox197.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox197.TabIndex = 225
        '
        'ComboBox198
        '
        Me.ComboBox198.FormattingEnabled = True
        Me.ComboBox198.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox198.Location = New System.Drawing.Point(536, 141)
        Me.ComboBox198.Name = "ComboBox198"
        Me.ComboBox198.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox198.TabIndex = 224
        '
        'ComboBox199
        '
        Me.ComboBox199.FormattingEnabled = True
        Me.ComboBox199.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox199.Location = New System.Drawing.Point(536, 35)
        Me.ComboBox199.Name = "ComboBox199"
        Me.ComboBox199.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox199.TabIndex = 223
        '
        'ComboBox200
        '
        Me.ComboBox200.FormattingEnabled = True
        Me.ComboBox200.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox200.Location = New System.Drawing.Point(536, 62)
        Me.ComboBox200.Name = "ComboBox200"
        Me.ComboBox200.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox200.TabIndex = 222
        '
        'ComboBox201
        '
        Me.ComboBox201.FormattingEnabled = True
        Me.ComboBox201.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox201.Location = New System.Drawing.Point(536, 87)
        Me.ComboBox201.Name = "ComboBox201"
        Me.ComboBox201.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox201.TabIndex = 221
        '
        'ComboBox202
        '
        Me.ComboBox202.FormattingEnabled = True
        Me.ComboBox202.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox202.Location = New System.Drawing.Point(536, 114)
        Me.ComboBox202.Name = "ComboBox202"
        Me.ComboBox202.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox202.TabIndex = 220
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(42, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 244
        Me.Label1.Text = "Pupils:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(110, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 253
        Me.Label2.Text = "Dates:"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ToolStripSplitButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(606, 25)
        Me.ToolStrip1.TabIndex = 254
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "&New"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "&Open"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "&Save"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 37)
        Me.RichTextBox1.Multiline = False
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox1.TabIndex = 255
        Me.RichTextBox1.Text = ""
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(12, 63)
        Me.RichTextBox2.Multiline = False
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox2.TabIndex = 256
        Me.RichTextBox2.Text = ""
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(12, 88)
        Me.RichTextBox3.Multiline = False
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox3.TabIndex = 257
        Me.RichTextBox3.Text = ""
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Location = New System.Drawing.Point(12, 114)
        Me.RichTextBox4.Multiline = False
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox4.TabIndex = 258
        Me.RichTextBox4.Text = ""
        '
        'RichTextBox5
        '
        Me.RichTextBox5.Location = New System.Drawing.Point(12, 141)
        Me.RichTextBox5.Multiline = False
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox5.TabIndex = 259
        Me.RichTextBox5.Text = ""
        '
        'RichTextBox6
        '
        Me.RichTextBox6.Location = New System.Drawing.Point(12, 166)
        Me.RichTextBox6.Multiline = False
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox6.TabIndex = 260
        Me.RichTextBox6.Text = ""
        '
        'RichTextBox7
        '
        Me.RichTextBox7.Location = New System.Drawing.Point(12, 193)
        Me.RichTextBox7.Multiline = False
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox7.TabIndex = 261
        Me.RichTextBox7.Text = ""
        '
        'RichTextBox8
        '
        Me.RichTextBox8.Location = New System.Drawing.Point(12, 220)
        Me.RichTextBox8.Multiline = False
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox8.TabIndex = 262
        Me.RichTextBox8.Text = ""
        '
        'RichTextBox9
        '
        Me.RichTextBox9.Location = New System.Drawing.Point(12, 244)
        Me.RichTextBox9.Multiline = False
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox9.TabIndex = 263
        Me.RichTextBox9.Text = ""
        '
        'RichTextBox10
        '
        Me.RichTextBox10.Location = New System.Drawing.Point(12, 271)
        Me.RichTextBox10.Multiline = False
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox10.TabIndex = 264
        Me.RichTextBox10.Text = ""
        '
        'RichTextBox11
        '
        Me.RichTextBox11.Location = New System.Drawing.Point(12, 298)
        Me.RichTextBox11.Multiline = False
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox11.TabIndex = 265
        Me.RichTextBox11.Text = ""
        '
        'RichTextBox12
        '
        Me.RichTextBox12.Location = New System.Drawing.Point(12, 323)
        Me.RichTextBox12.Multiline = False
        Me.RichTextBox12.Name = "RichTextBox12"
        Me.RichTextBox12.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox12.TabIndex = 266
        Me.RichTextBox12.Text = ""
        '
        'RichTextBox13
        '
        Me.RichTextBox13.Location = New System.Drawing.Point(12, 348)
        Me.RichTextBox13.Multiline = False
        Me.RichTextBox13.Name = "RichTextBox13"
        Me.RichTextBox13.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox13.TabIndex = 267
        Me.RichTextBox13.Text = ""
        '
        'RichTextBox14
        '
        Me.RichTextBox14.Location = New System.Drawing.Point(12, 374)
        Me.RichTextBox14.Multiline = False
        Me.RichTextBox14.Name = "RichTextBox14"
        Me.RichTextBox14.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox14.TabIndex = 268
        Me.RichTextBox14.Text = ""
        '
        'RichTextBox15
        '
        Me.RichTextBox15.Location = New System.Drawing.Point(12, 401)
        Me.RichTextBox15.Multiline = False
        Me.RichTextBox15.Name = "RichTextBox15"
        Me.RichTextBox15.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox15.TabIndex = 269
        Me.RichTextBox15.Text = ""
        '
        'RichTextBox16
        '
        Me.RichTextBox16.Location = New System.Drawing.Point(12, 429)
        Me.RichTextBox16.Multiline = False
        Me.RichTextBox16.Name = "RichTextBox16"
        Me.RichTextBox16.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox16.TabIndex = 270
        Me.RichTextBox16.Text = ""
        '
        'RichTextBox17
        '
        Me.RichTextBox17.Location = New System.Drawing.Point(12, 455)
        Me.RichTextBox17.Multiline = False
        Me.RichTextBox17.Name = "RichTextBox17"
        Me.RichTextBox17.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox17.TabIndex = 271
        Me.RichTextBox17.Text = ""
        '
        'RichTextBox18
        '
        Me.RichTextBox18.Location = New System.Drawing.Point(12, 479)
        Me.RichTextBox18.Multiline = False
        Me.RichTextBox18.Name = "RichTextBox18"
        Me.RichTextBox18.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox18.TabIndex = 272
        Me.RichTextBox18.Text = ""
        '
        'RichTextBox19
        '
        Me.RichTextBox19.Location = New System.Drawing.Point(12, 506)
        Me.RichTextBox19.Multiline = False
        Me.RichTextBox19.Name = "RichTextBox19"
        Me.RichTextBox19.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox19.TabIndex = 273
        Me.RichTextBox19.Text = ""
        '
        'ComboBox24
        '
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox24.Location = New System.Drawing.Point(151, 638)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox24.TabIndex = 60
        '
        'ComboBox32
        '
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox32.Location = New System.Drawing.Point(206, 637)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox32.TabIndex = 90
        '
        'ComboBox57
        '
        Me.ComboBox57.FormattingEnabled = True
        Me.ComboBox57.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox57.Location = New System.Drawing.Point(261, 636)
        Me.ComboBox57.Name = "ComboBox57"
        Me.ComboBox57.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox57.TabIndex = 115
        '
        'ComboBox82
        '
        Me.ComboBox82.FormattingEnabled = True
        Me.ComboBox82.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox82.Location = New System.Drawing.Point(316, 636)
        Me.ComboBox82.Name = "ComboBox82"
        Me.ComboBox82.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox82.TabIndex = 140
        '
        'ComboBox107
        '
        Me.ComboBox107.FormattingEnabled = True
        Me.ComboBox107.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox107.Location = New System.Drawing.Point(371, 636)
        Me.ComboBox107.Name = "ComboBox107"
        Me.ComboBox107.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox107.TabIndex = 165
        '
        'ComboBox132
        '
        Me.ComboBox132.FormattingEnabled = True
        Me.ComboBox132.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox132.Location = New System.Drawing.Point(426, 636)
        Me.ComboBox132.Name = "ComboBox132"
        Me.ComboBox132.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox132.TabIndex = 190
        '
        'ComboBox157
        '
        Me.ComboBox157.FormattingEnabled = True
        Me.ComboBox157.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox157.Location = New System.Drawing.Point(481, 636)
        Me.ComboBox157.Name = "ComboBox157"
        Me.ComboBox157.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox157.TabIndex = 215
        '
        'ComboBox182
        '
        Me.ComboBox182.FormattingEnabled = True
        Me.ComboBox182.Items.AddRange(New Object() {"P", "A", "L"})
        Me.ComboBox182.Location = New System.Drawing.Point(536, 636)
        Me.ComboBox182.Name = "ComboBox182"
        Me.ComboBox182.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox182.TabIndex = 240
        '
        'RichTextBox20
        '
        Me.RichTextBox20.Location = New System.Drawing.Point(12, 532)
        Me.RichTextBox20.Multiline = False
        Me.RichTextBox20.Name = "RichTextBox20"
        Me.RichTextBox20.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox20.TabIndex = 274
        Me.RichTextBox20.Text = ""
        '
        'RichTextBox21
        '
        Me.RichTextBox21.Location = New System.Drawing.Point(12, 559)
        Me.RichTextBox21.Multiline = False
        Me.RichTextBox21.Name = "RichTextBox21"
        Me.RichTextBox21.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox21.TabIndex = 275
        Me.RichTextBox21.Text = ""
        '
        'RichTextBox22
        '
        Me.RichTextBox22.Location = New System.Drawing.Point(12, 584)
        Me.RichTextBox22.Multiline = False
        Me.RichTextBox22.Name = "RichTextBox22"
        Me.RichTextBox22.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox22.TabIndex = 276
        Me.RichTextBox22.Text = ""
        '
        'RichTextBox23
        '
        Me.RichTextBox23.Location = New System.Drawing.Point(12, 611)
        Me.RichTextBox23.Multiline = False
        Me.RichTextBox23.Name = "RichTextBox23"
        Me.RichTextBox23.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox23.TabIndex = 277
        Me.RichTextBox23.Text = ""
        '
        'RichTextBox24
        '
        Me.RichTextBox24.Location = New System.Drawing.Point(12, 638)
        Me.RichTextBox24.Multiline = False
        Me.RichTextBox24.Name = "RichTextBox24"
        Me.RichTextBox24.Size = New System.Drawing.Size(100, 21)
        Me.RichTextBox24.TabIndex = 278
        Me.RichTextBox24.Text = ""
        '
        'RichTextBox25
        '
        Me.RichTextBox25.Location = New System.Drawing.Point(151, 4)
        Me.RichTextBox25.Multiline = False
        Me.RichTextBox25.Name = "RichTextBox25"
        Me.RichTextBox25.Size = New System.Drawing.Size(49, 21)
        Me.RichTextBox25.TabIndex = 279
        Me.RichTextBox25.Text = ""
        '
        'RichTextBox26
        '
        Me.RichTextBox26.Location = New System.Drawing.Point(206, 4)
        Me.RichTextBox26.Multiline = False
        Me.RichTextBox26.Name = "RichTextBox26"
        Me.RichTextBox26.Size = New System.Drawing.Size(49, 21)
        Me.RichTextBox26.TabIndex = 280
        Me.RichTextBox26.Text = ""
        '
        'RichTextBox27
        '
        Me.RichTextBox27.Location = New System.Drawing.Point(261, 4)
        Me.RichTextBox27.Multiline = False
        Me.RichTextBox27.Name = "RichTextBox27"
        Me.RichTextBox27.Size = New System.Drawing.Size(49, 21)
        Me.RichTextBox27.TabIndex = 281
        Me.RichTextBox27.Text = ""
        '
        'RichTextBox28
        '
        Me.RichTextBox28.Location = New System.Drawing.Point(316, 4)
        Me.RichTextBox28.Multiline = False
        Me.RichTextBox28.Name = "RichTextBox28"
        Me.RichTextBox28.Size = New System.Drawing.Size(49, 21)
        Me.RichTextBox28.TabIndex = 282
        Me.RichTextBox28.Text = ""
        '
        'RichTextBox29
        '
        Me.RichTextBox29.Location = New System.Drawing.Point(371, 4)
        Me.RichTextBox29.Multiline = False
        Me.RichTextBox29.Name = "RichTextBox29"
        Me.RichTextBox29.Size = New System.Drawing.Size(49, 21)
        Me.RichTextBox29.TabIndex = 283
        Me.RichTextBox29.Text = ""
        '
        'RichTextBox30
        '
        Me.RichTextBox30.Location = New System.Drawing.Point(426, 4)
        Me.RichTextBox30.Multiline = False
        Me.RichTextBox30.Name = "RichTextBox30"
        Me.RichTextBox30.Size = New System.Drawing.Size(49, 21)
        Me.RichTextBox30.TabIndex = 284
        Me.RichTextBox30.Text = ""
        '
        'RichTextBox31
        '
        Me.RichTextBox31.Location = New System.Drawing.Point(481, 4)
        Me.RichTextBox31.Multiline = False
        Me.RichTextBox31.Name = "RichTextBox31"
        Me.RichTextBox31.Size = New System.Drawing.Size(49, 21)
        Me.RichTextBox31.TabIndex = 285
        Me.RichTextBox31.Text = ""
        '
        'RichTextBox32
        '
        Me.RichTextBox32.Location = New System.Drawing.Point(536, 4)
        Me.RichTextBox32.Multiline = False
        Me.RichTextBox32.Name = "RichTextBox32"
        Me.RichTextBox32.Size = New System.Drawing.Size(49, 23)
        Me.RichTextBox32.TabIndex = 286
        Me.RichTextBox32.Text = ""
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoToolStripMenuItem, Me.SetToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(32, 22)
        Me.ToolStripSplitButton1.Text = "atesan"
        '
        'CoToolStripMenuItem
        '
        Me.CoToolStripMenuItem.Name = "CoToolStripMenuItem"
        Me.CoToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.CoToolStripMenuItem.Text = "Comfirm Dates And Pupils"
        '
        'SetToolStripMenuItem
        '
        Me.SetToolStripMenuItem.Name = "SetToolStripMenuItem"
        Me.SetToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SetToolStripMenuItem.Text = "Set"
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 663)
        Me.Controls.Add(Me.RichTextBox32)
        Me.Controls.Add(Me.RichTextBox31)
        Me.Controls.Add(Me.RichTextBox30)
        Me.Controls.Add(Me.RichTextBox29)
        Me.Controls.Add(Me.RichTextBox28)
        Me.Controls.Add(Me.RichTextBox27)
        Me.Controls.Add(Me.RichTextBox26)
        Me.Controls.Add(Me.RichTextBox25)
        Me.Controls.Add(Me.RichTextBox20)
        Me.Controls.Add(Me.RichTextBox21)
        Me.Controls.Add(Me.RichTextBox22)
        Me.Controls.Add(Me.RichTextBox23)
        Me.Controls.Add(Me.RichTextBox24)
        Me.Controls.Add(Me.RichTextBox11)
        Me.Controls.Add(Me.RichTextBox12)
        Me.Controls.Add(Me.RichTextBox13)
        Me.Controls.Add(Me.RichTextBox14)
        Me.Controls.Add(Me.RichTextBox15)
        Me.Controls.Add(Me.RichTextBox16)
        Me.Controls.Add(Me.RichTextBox17)
        Me.Controls.Add(Me.RichTextBox18)
        Me.Controls.Add(Me.RichTextBox19)
        Me.Controls.Add(Me.RichTextBox6)
        Me.Controls.Add(Me.RichTextBox7)
        Me.Controls.Add(Me.RichTextBox8)
        Me.Controls.Add(Me.RichTextBox9)
        Me.Controls.Add(Me.RichTextBox10)
        Me.Controls.Add(Me.RichTextBox5)
        Me.Controls.Add(Me.RichTextBox4)
        Me.Controls.Add(Me.RichTextBox3)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox179)
        Me.Controls.Add(Me.ComboBox180)
        Me.Controls.Add(Me.ComboBox181)
        Me.Controls.Add(Me.ComboBox182)
        Me.Controls.Add(Me.ComboBox183)
        Me.Controls.Add(Me.ComboBox184)
        Me.Controls.Add(Me.ComboBox185)
        Me.Controls.Add(Me.ComboBox186)
        Me.Controls.Add(Me.ComboBox187)
        Me.Controls.Add(Me.ComboBox188)
        Me.Controls.Add(Me.ComboBox189)
        Me.Controls.Add(Me.ComboBox190)
        Me.Controls.Add(Me.ComboBox191)
        Me.Controls.Add(Me.ComboBox192)
        Me.Controls.Add(Me.ComboBox193)
        Me.Controls.Add(Me.ComboBox194)
        Me.Controls.Add(Me.ComboBox195)
        Me.Controls.Add(Me.ComboBox196)
        Me.Controls.Add(Me.ComboBox197)
        Me.Controls.Add(Me.ComboBox198)
        Me.Controls.Add(Me.ComboBox199)
        Me.Controls.Add(Me.ComboBox200)
        Me.Controls.Add(Me.ComboBox201)
        Me.Controls.Add(Me.ComboBox202)
        Me.Controls.Add(Me.ComboBox154)
        Me.Controls.Add(Me.ComboBox155)
        Me.Controls.Add(Me.ComboBox156)
        Me.Controls.Add(Me.ComboBox157)
        Me.Controls.Add(Me.ComboBox158)
        Me.Controls.Add(Me.ComboBox159)
        Me.Controls.Add(Me.ComboBox160)
        Me.Controls.Add(Me.ComboBox161)
        Me.Controls.Add(Me.ComboBox162)
        Me.Controls.Add(Me.ComboBox163)
        Me.Controls.Add(Me.ComboBox164)
        Me.Controls.Add(Me.ComboBox165)
        Me.Controls.Add(Me.ComboBox166)
        Me.Controls.Add(Me.ComboBox167)
        Me.Controls.Add(Me.ComboBox168)
        Me.Controls.Add(Me.ComboBox169)
        Me.Controls.Add(Me.ComboBox170)
        Me.Controls.Add(Me.ComboBox171)
        Me.Controls.Add(Me.ComboBox172)
        Me.Controls.Add(Me.ComboBox173)
        Me.Controls.Add(Me.ComboBox174)
        Me.Controls.Add(Me.ComboBox175)
        Me.Controls.Add(Me.ComboBox176)
        Me.Controls.Add(Me.ComboBox177)
        Me.Controls.Add(Me.ComboBox129)
        Me.Controls.Add(Me.ComboBox130)
        Me.Controls.Add(Me.ComboBox131)
        Me.Controls.Add(Me.ComboBox132)
        Me.Controls.Add(Me.ComboBox133)
        Me.Controls.Add(Me.ComboBox134)
        Me.Controls.Add(Me.ComboBox135)
        Me.Controls.Add(Me.ComboBox136)
        Me.Controls.Add(Me.ComboBox137)
        Me.Controls.Add(Me.ComboBox138)
        Me.Controls.Add(Me.ComboBox139)
        Me.Controls.Add(Me.ComboBox140)
        Me.Controls.Add(Me.ComboBox141)
        Me.Controls.Add(Me.ComboBox142)
        Me.Controls.Add(Me.ComboBox143)
        Me.Controls.Add(Me.ComboBox144)
        Me.Controls.Add(Me.ComboBox145)
        Me.Controls.Add(Me.ComboBox146)
        Me.Controls.Add(Me.ComboBox147)
        Me.Controls.Add(Me.ComboBox148)
        Me.Controls.Add(Me.ComboBox149)
        Me.Controls.Add(Me.ComboBox150)
        Me.Controls.Add(Me.ComboBox151)
        Me.Controls.Add(Me.ComboBox152)
        Me.Controls.Add(Me.ComboBox104)
        Me.Controls.Add(Me.ComboBox105)
        Me.Controls.Add(Me.ComboBox106)
        Me.Controls.Add(Me.ComboBox107)
        Me.Controls.Add(Me.ComboBox108)
        Me.Controls.Add(Me.ComboBox109)
        Me.Controls.Add(Me.ComboBox110)
        Me.Controls.Add(Me.ComboBox111)
        Me.Controls.Add(Me.ComboBox112)
        Me.Controls.Add(Me.ComboBox113)
        Me.Controls.Add(Me.ComboBox114)
        Me.Controls.Add(Me.ComboBox115)
        Me.Controls.Add(Me.ComboBox116)
        Me.Controls.Add(Me.ComboBox117)
        Me.Controls.Add(Me.ComboBox118)
        Me.Controls.Add(Me.ComboBox119)
        Me.Controls.Add(Me.ComboBox120)
        Me.Controls.Add(Me.ComboBox121)
        Me.Controls.Add(Me.ComboBox122)
        Me.Controls.Add(Me.ComboBox123)
        Me.Controls.Add(Me.ComboBox124)
        Me.Controls.Add(Me.ComboBox125)
        Me.Controls.Add(Me.ComboBox126)
        Me.Controls.Add(Me.ComboBox127)
        Me.Controls.Add(Me.ComboBox79)
        Me.Controls.Add(Me.ComboBox80)
        Me.Controls.Add(Me.ComboBox81)
        Me.Controls.Add(Me.ComboBox82)
        Me.Controls.Add(Me.ComboBox83)
        Me.Controls.Add(Me.ComboBox84)
        Me.Controls.Add(Me.ComboBox85)
        Me.Controls.Add(Me.ComboBox86)
        Me.Controls.Add(Me.ComboBox87)
        Me.Controls.Add(Me.ComboBox88)
        Me.Controls.Add(Me.ComboBox89)
        Me.Controls.Add(Me.ComboBox90)
        Me.Controls.Add(Me.ComboBox91)
        Me.Controls.Add(Me.ComboBox92)
        Me.Controls.Add(Me.ComboBox93)
        Me.Controls.Add(Me.ComboBox94)
        Me.Controls.Add(Me.ComboBox95)
        Me.Controls.Add(Me.ComboBox96)
        Me.Controls.Add(Me.ComboBox97)
        Me.Controls.Add(Me.ComboBox98)
        Me.Controls.Add(Me.ComboBox99)
        Me.Controls.Add(Me.ComboBox100)
        Me.Controls.Add(Me.ComboBox101)
        Me.Controls.Add(Me.ComboBox102)
        Me.Controls.Add(Me.ComboBox54)
        Me.Controls.Add(Me.ComboBox55)
        Me.Controls.Add(Me.ComboBox56)
        Me.Controls.Add(Me.ComboBox57)
        Me.Controls.Add(Me.ComboBox58)
        Me.Controls.Add(Me.ComboBox59)
        Me.Controls.Add(Me.ComboBox60)
        Me.Controls.Add(Me.ComboBox61)
        Me.Controls.Add(Me.ComboBox62)
        Me.Controls.Add(Me.ComboBox63)
        Me.Controls.Add(Me.ComboBox64)
        Me.Controls.Add(Me.ComboBox65)
        Me.Controls.Add(Me.ComboBox66)
        Me.Controls.Add(Me.ComboBox67)
        Me.Controls.Add(Me.ComboBox68)
        Me.Controls.Add(Me.ComboBox69)
        Me.Controls.Add(Me.ComboBox70)
        Me.Controls.Add(Me.ComboBox71)
        Me.Controls.Add(Me.ComboBox72)
        Me.Controls.Add(Me.ComboBox73)
        Me.Controls.Add(Me.ComboBox74)
        Me.Controls.Add(Me.ComboBox75)
        Me.Controls.Add(Me.ComboBox76)
        Me.Controls.Add(Me.ComboBox77)
        Me.Controls.Add(Me.ComboBox28)
        Me.Controls.Add(Me.ComboBox29)
        Me.Controls.Add(Me.ComboBox31)
        Me.Controls.Add(Me.ComboBox32)
        Me.Controls.Add(Me.ComboBox33)
        Me.Controls.Add(Me.ComboBox34)
        Me.Controls.Add(Me.ComboBox35)
        Me.Controls.Add(Me.ComboBox36)
        Me.Controls.Add(Me.ComboBox37)
        Me.Controls.Add(Me.ComboBox38)
        Me.Controls.Add(Me.ComboBox39)
        Me.Controls.Add(Me.ComboBox40)
        Me.Controls.Add(Me.ComboBox41)
        Me.Controls.Add(Me.ComboBox42)
        Me.Controls.Add(Me.ComboBox43)
        Me.Controls.Add(Me.ComboBox44)
        Me.Controls.Add(Me.ComboBox45)
        Me.Controls.Add(Me.ComboBox46)
        Me.Controls.Add(Me.ComboBox47)
        Me.Controls.Add(Me.ComboBox48)
        Me.Controls.Add(Me.ComboBox49)
        Me.Controls.Add(Me.ComboBox50)
        Me.Controls.Add(Me.ComboBox51)
        Me.Controls.Add(Me.ComboBox52)
        Me.Controls.Add(Me.ComboBox21)
        Me.Controls.Add(Me.ComboBox22)
        Me.Controls.Add(Me.ComboBox23)
        Me.Controls.Add(Me.ComboBox24)
        Me.Controls.Add(Me.ComboBox25)
        Me.Controls.Add(Me.ComboBox12)
        Me.Controls.Add(Me.ComboBox17)
        Me.Controls.Add(Me.ComboBox18)
        Me.Controls.Add(Me.ComboBox19)
        Me.Controls.Add(Me.ComboBox20)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.ComboBox11)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.ComboBox16)
        Me.Controls.Add(Me.ComboBox15)
        Me.Controls.Add(Me.ComboBox14)
        Me.Controls.Add(Me.ComboBox13)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form10"
        Me.Text = "Regestry System"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
