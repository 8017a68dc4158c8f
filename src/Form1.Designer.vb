<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PageSetupToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindReplaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CharacterCountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertPictureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColourOfTextToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlignToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LeftToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CentreToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BulletPointsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BulletPointsOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FastTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertCmToInchesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculatorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComputerPerformanceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatteryLifeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.CutToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.CopyToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.PasteToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.HelpToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.Bold = New System.Windows.Forms.ToolStripButton()
        Me.Italic = New System.Windows.Forms.ToolStripButton()
        Me.Underline = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.UndoToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.CharacterCountToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlignToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LeftToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CentreToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BulletPointsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.RichTextBox1 = New RichTextBoxPrintCtrl.vb.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PageSetupDialog2 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.player = New System.Media.SoundPlayer()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.InsertToolStripMenuItem, Me.FormatToolStripMenuItem, Me.ToolsToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem1, Me.SaveAsToolStripMenuItem1, Me.PageSetupToolStripMenuItem1})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewToolStripMenuItem1
        '
        Me.NewToolStripMenuItem1.Name = "NewToolStripMenuItem1"
        Me.NewToolStripMenuItem1.Text = "&New"
        '
        'SaveAsToolStripMenuItem1
        '
        Me.SaveAsToolStripMenuItem1.Name = "SaveAsToolStripMenuItem1"
        Me.SaveAsToolStripMenuItem1.Text = "Save &As"
        '
        'PageSetupToolStripMenuItem1
        '
        Me.PageSetupToolStripMenuItem1.Name = "PageSetupToolStripMenuItem1"
        Me.PageSetupToolStripMenuItem1.Text = "Page Set&up"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RToolStripMenuItem, Me.FindToolStripMenuItem, Me.FindReplaceToolStripMenuItem, Me.CharacterCountToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'RToolStripMenuItem
        '
        Me.RToolStripMenuItem.Name = "RToolStripMenuItem"
        Me.RToolStripMenuItem.Text = "&Refresh"
        '
        'FindToolStripMenuItem
        '
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        Me.FindToolStripMenuItem.Text = "&Find"
        '
        'FindReplaceToolStripMenuItem
        '
        Me.FindReplaceToolStripMenuItem.Name = "FindReplaceToolStripMenuItem"
        Me.FindReplaceToolStripMenuItem.Text = "Find And &Replace"
        '
        'CharacterCountToolStripMenuItem
        '
        Me.CharacterCountToolStripMenuItem.Name = "CharacterCountToolStripMenuItem"
        Me.CharacterCountToolStripMenuItem.Text = "&Character Count"
        '
        'InsertToolStripMenuItem
        '
        Me.InsertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsertPictureToolStripMenuItem})
        Me.InsertToolStripMenuItem.Name = "InsertToolStripMenuItem"
        Me.InsertToolStripMenuItem.Text = "&Insert"
        '
        'InsertPictureToolStripMenuItem
        '
        Me.InsertPictureToolStripMenuItem.Name = "InsertPictureToolStripMenuItem"
        Me.InsertPictureToolStripMenuItem.Text = "&Picture"
        '
        'FormatToolStripMenuItem
        '
        Me.FormatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FontToolStripMenuItem1, Me.ColourOfTextToolStripMenuItem1, Me.AlignToolStripMenuItem, Me.BulletPointsToolStripMenuItem1, Me.BulletPointsOffToolStripMenuItem, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5})
        Me.FormatToolStripMenuItem.Name = "FormatToolStripMenuItem"
        Me.FormatToolStripMenuItem.Text = "F&ormat"
        '
        'FontToolStripMenuItem1
        '
        Me.FontToolStripMenuItem1.Name = "FontToolStripMenuItem1"
        Me.FontToolStripMenuItem1.Text = "&Font"
        '
        'ColourOfTextToolStripMenuItem1
        '
        Me.ColourOfTextToolStripMenuItem1.Name = "ColourOfTextToolStripMenuItem1"
        Me.ColourOfTextToolStripMenuItem1.Text = "&Colour Of Text"
        '
        'AlignToolStripMenuItem
        '
        Me.AlignToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeftToolStripMenuItem1, Me.CentreToolStripMenuItem1, Me.RightToolStripMenuItem1})
        Me.AlignToolStripMenuItem.Name = "AlignToolStripMenuItem"
        Me.AlignToolStripMenuItem.Text = "&Align"
        '
        'LeftToolStripMenuItem1
        '
        Me.LeftToolStripMenuItem1.Name = "LeftToolStripMenuItem1"
        Me.LeftToolStripMenuItem1.Text = "&Left"
        '
        'CentreToolStripMenuItem1
        '
        Me.CentreToolStripMenuItem1.Name = "CentreToolStripMenuItem1"
        Me.CentreToolStripMenuItem1.Text = "&Centre"
        '
        'RightToolStripMenuItem1
        '
        Me.RightToolStripMenuItem1.Name = "RightToolStripMenuItem1"
        Me.RightToolStripMenuItem1.Text = "&Right"
        '
        'BulletPointsToolStripMenuItem1
        '
        Me.BulletPointsToolStripMenuItem1.Name = "BulletPointsToolStripMenuItem1"
        Me.BulletPointsToolStripMenuItem1.Text = "&Bullet Points"
        '
        'BulletPointsOffToolStripMenuItem
        '
        Me.BulletPointsOffToolStripMenuItem.Name = "BulletPointsOffToolStripMenuItem"
        Me.BulletPointsOffToolStripMenuItem.Text = "Bullet Points &Off"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Text = "8"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Text = "10"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "12"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Text = "14"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FastTextToolStripMenuItem, Me.ConvertCmToInchesToolStripMenuItem, Me.DiceToolStripMenuItem, Me.CalculatorToolStripMenuItem1, Me.ComputerPerformanceToolStripMenuItem1, Me.ControlPanelToolStripMenuItem, Me.LogOffToolStripMenuItem, Me.RestartToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'FastTextToolStripMenuItem
        '
        Me.FastTextToolStripMenuItem.Name = "FastTextToolStripMenuItem"
        Me.FastTextToolStripMenuItem.Text = "Fast Text &Regestry"
        '
        'ConvertCmToInchesToolStripMenuItem
        '
        Me.ConvertCmToInchesToolStripMenuItem.Name = "ConvertCmToInchesToolStripMenuItem"
        Me.ConvertCmToInchesToolStripMenuItem.Text = "Convert Cm To &Inches"
        '
        'DiceToolStripMenuItem
        '
        Me.DiceToolStripMenuItem.Name = "DiceToolStripMenuItem"
        Me.DiceToolStripMenuItem.Text = "&Dice"
        '
        'CalculatorToolStripMenuItem1
        '
        Me.CalculatorToolStripMenuItem1.Name = "CalculatorToolStripMenuItem1"
        Me.CalculatorToolStripMenuItem1.Text = "&Calculator"
        '
        'ComputerPerformanceToolStripMenuItem1
        '
        Me.ComputerPerformanceToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BatteryLifeToolStripMenuItem, Me.TaskManagerToolStripMenuItem})
        Me.ComputerPerformanceToolStripMenuItem1.Name = "ComputerPerformanceToolStripMenuItem1"
        Me.ComputerPerformanceToolStripMenuItem1.Text = "Computer &Performance"
        '
        'BatteryLifeToolStripMenuItem
        '
        Me.BatteryLifeToolStripMenuItem.Name = "BatteryLifeToolStripMenuItem"
        Me.BatteryLifeToolStripMenuItem.Text = "&Battery Life"
        '
        'TaskManagerToolStripMenuItem
        '
        Me.TaskManagerToolStripMenuItem.Name = "TaskManagerToolStripMenuItem"
        Me.TaskManagerToolStripMenuItem.Text = "&Task Manager"
        '
        'ControlPanelToolStripMenuItem
        '
        Me.ControlPanelToolStripMenuItem.Name = "ControlPanelToolStripMenuItem"
        Me.ControlPanelToolStripMenuItem.Text = "Control Pa&nel"
        '
        'LogOffToolStripMenuItem
        '
        Me.LogOffToolStripMenuItem.Name = "LogOffToolStripMenuItem"
        Me.LogOffToolStripMenuItem.Text = "&Log Off"
        '
        'RestartToolStripMenuItem
        '
        Me.RestartToolStripMenuItem.Name = "RestartToolStripMenuItem"
        Me.RestartToolStripMenuItem.Text = "R&estart"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton1, Me.OpenToolStripButton1, Me.SaveToolStripButton1, Me.PrintToolStripButton1, Me.CutToolStripButton1, Me.CopyToolStripButton1, Me.PasteToolStripButton1, Me.HelpToolStripButton1, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripSeparator22, Me.ToolStripButton12, Me.ToolStripButton13, Me.ToolStripSeparator23, Me.ToolStripButton14, Me.ToolStripButton15, Me.ToolStripButton16, Me.ToolStripButton17, Me.ToolStripButton18, Me.ToolStripSeparator26, Me.ToolStripButton19, Me.ToolStripButton20, Me.ToolStripButton21, Me.ToolStripSeparator27, Me.ToolStripButton23, Me.ToolStripButton24, Me.ToolStripSeparator28, Me.Bold, Me.Italic, Me.Underline, Me.ToolStripSeparator29})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'NewToolStripButton1
        '
        Me.NewToolStripButton1.Name = "NewToolStripButton1"
        Me.NewToolStripButton1.Text = "&New"
        '
        'OpenToolStripButton1
        '
        Me.OpenToolStripButton1.Name = "OpenToolStripButton1"
        Me.OpenToolStripButton1.Text = "&Open"
        '
        'SaveToolStripButton1
        '
        Me.SaveToolStripButton1.Name = "SaveToolStripButton1"
        Me.SaveToolStripButton1.Text = "&Save"
        '
        'PrintToolStripButton1
        '
        Me.PrintToolStripButton1.Name = "PrintToolStripButton1"
        Me.PrintToolStripButton1.Text = "&Print"
        '
        'CutToolStripButton1
        '
        Me.CutToolStripButton1.Name = "CutToolStripButton1"
        Me.CutToolStripButton1.Text = "C&ut"
        '
        'CopyToolStripButton1
        '
        Me.CopyToolStripButton1.Name = "CopyToolStripButton1"
        Me.CopyToolStripButton1.Text = "&Copy"
        '
        'PasteToolStripButton1
        '
        Me.PasteToolStripButton1.Name = "PasteToolStripButton1"
        Me.PasteToolStripButton1.Text = "&Paste"
        '
        'HelpToolStripButton1
        '
        Me.HelpToolStripButton1.Name = "HelpToolStripButton1"
        Me.HelpToolStripButton1.Text = "He&lp"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Text = "Audio Help"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Text = "Undo"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Text = "Redo"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Text = "Hide Progress"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Text = "Show Progress"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Text = "Help Topics"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Text = "Insert Picture"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Text = "Left"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Text = "Centre"
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Text = "Right"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Text = "Find"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Text = "Font"
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Text = "Colour"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Text = "Bullets"
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Text = "Bullets Off"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        '
        'Bold
        '
        Me.Bold.Name = "Bold"
        Me.Bold.Text = "Bold"
        '
        'Italic
        '
        Me.Italic.Name = "Italic"
        Me.Italic.Text = "Italic"
        '
        'Underline
        '
        Me.Underline.Name = "Underline"
        Me.Underline.Text = "Underline"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem2, Me.RedoToolStripMenuItem2, Me.ToolStripSeparator24, Me.CutToolStripMenuItem2, Me.CopyToolStripMenuItem2, Me.PasteToolStripMenuItem2, Me.ToolStripSeparator25, Me.CharacterCountToolStripMenuItem1, Me.AlignToolStripMenuItem1, Me.BulletPointsToolStripMenuItem2, Me.FontToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'UndoToolStripMenuItem2
        '
        Me.UndoToolStripMenuItem2.Name = "UndoToolStripMenuItem2"
        Me.UndoToolStripMenuItem2.Text = "&Undo"
        '
        'RedoToolStripMenuItem2
        '
        Me.RedoToolStripMenuItem2.Name = "RedoToolStripMenuItem2"
        Me.RedoToolStripMenuItem2.Text = "&Redo"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        '
        'CutToolStripMenuItem2
        '
        Me.CutToolStripMenuItem2.Name = "CutToolStripMenuItem2"
        Me.CutToolStripMenuItem2.Text = "Cu&t"
        '
        'CopyToolStripMenuItem2
        '
        Me.CopyToolStripMenuItem2.Name = "CopyToolStripMenuItem2"
        Me.CopyToolStripMenuItem2.Text = "&Copy"
        '
        'PasteToolStripMenuItem2
        '
        Me.PasteToolStripMenuItem2.Name = "PasteToolStripMenuItem2"
        Me.PasteToolStripMenuItem2.Text = "&Paste"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        '
        'CharacterCountToolStripMenuItem1
        '
        Me.CharacterCountToolStripMenuItem1.Name = "CharacterCountToolStripMenuItem1"
        Me.CharacterCountToolStripMenuItem1.Text = "C&haracter Count"
        '
        'AlignToolStripMenuItem1
        '
        Me.AlignToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeftToolStripMenuItem2, Me.CentreToolStripMenuItem2, Me.RightToolStripMenuItem2})
        Me.AlignToolStripMenuItem1.Name = "AlignToolStripMenuItem1"
        Me.AlignToolStripMenuItem1.Text = "&Align"
        '
        'LeftToolStripMenuItem2
        '
        Me.LeftToolStripMenuItem2.Name = "LeftToolStripMenuItem2"
        Me.LeftToolStripMenuItem2.Text = "&Left"
        '
        'CentreToolStripMenuItem2
        '
        Me.CentreToolStripMenuItem2.Name = "CentreToolStripMenuItem2"
        Me.CentreToolStripMenuItem2.Text = "&Centre"
        '
        'RightToolStripMenuItem2
        '
        Me.RightToolStripMenuItem2.Name = "RightToolStripMenuItem2"
        Me.RightToolStripMenuItem2.Text = "&Right"
        '
        'BulletPointsToolStripMenuItem2
        '
        Me.BulletPointsToolStripMenuItem2.Name = "BulletPointsToolStripMenuItem2"
        Me.BulletPointsToolStripMenuItem2.Text = "&Bullet Points"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Text = "&Font"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1})
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Text = ""
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Characters: 0"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        '
        'PageSetupDialog2
        '
        Me.PageSetupDialog2.Document = Me.PrintDocument1
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Fast Text"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents FastTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CharacterCountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlignToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CentreToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BulletPointsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents UndoToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CharacterCountToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlignToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CentreToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BulletPointsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileSystemWatcher2 As System.IO.FileSystemWatcher
    Friend WithEvents FindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindReplaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDialogArray1 As Microsoft.VisualBasic.Compatibility.VB6.PrintDialogArray
    Friend WithEvents ToolStripButton19 As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertPictureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourOfTextToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertCmToInchesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CutToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
End Class
