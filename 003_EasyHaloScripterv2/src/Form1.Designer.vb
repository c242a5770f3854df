<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ScriptsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutsceneCamerasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KillerBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Cutscene17ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Cutscene18ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Cutscene19ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Cutscene20ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FixSapienGuerillaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SerialKeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ScriptsToolStripMenuItem, Me.ToolsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(624, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ScriptsToolStripMenuItem
        '
        Me.ScriptsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutsceneCamerasToolStripMenuItem, Me.KillerBoxToolStripMenuItem, Me.MinesToolStripMenuItem, Me.Cutscene17ToolStripMenuItem, Me.Cutscene18ToolStripMenuItem, Me.Cutscene19ToolStripMenuItem, Me.Cutscene20ToolStripMenuItem})
        Me.ScriptsToolStripMenuItem.Name = "ScriptsToolStripMenuItem"
        Me.ScriptsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.ScriptsToolStripMenuItem.Text = "Scripts"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FixSapienGuerillaToolStripMenuItem, Me.SerialKeyToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'CutsceneCamerasToolStripMenuItem
        '
        Me.CutsceneCamerasToolStripMenuItem.Name = "CutsceneCamerasToolStripMenuItem"
        Me.CutsceneCamerasToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.CutsceneCamerasToolStripMenuItem.Text = "Cutscene Cameras..."
        '
        'KillerBoxToolStripMenuItem
        '
        Me.KillerBoxToolStripMenuItem.Name = "KillerBoxToolStripMenuItem"
        Me.KillerBoxToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.KillerBoxToolStripMenuItem.Text = "Killer Box..."
        '
        'MinesToolStripMenuItem
        '
        Me.MinesToolStripMenuItem.Name = "MinesToolStripMenuItem"
        Me.MinesToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.MinesToolStripMenuItem.Text = "Mines..."
        '
        'Cutscene17ToolStripMenuItem
        '
        Me.Cutscene17ToolStripMenuItem.Name = "Cutscene17ToolStripMenuItem"
        Me.Cutscene17ToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.Cutscene17ToolStripMenuItem.Text = "17 Cutscene Cameras..."
        '
        'Cutscene18ToolStripMenuItem
        '
        Me.Cutscene18ToolStripMenuItem.Name = "Cutscene18ToolStripMenuItem"
        Me.Cutscene18ToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.Cutscene18ToolStripMenuItem.Text = "18 Cutscene Cameras..."
        '
        'Cutscene19ToolStripMenuItem
        '
        Me.Cutscene19ToolStripMenuItem.Name = "Cutscene19ToolStripMenuItem"
        Me.Cutscene19ToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.Cutscene19ToolStripMenuItem.Text = "19 Cutscene Cameras..."
        '
        'Cutscene20ToolStripMenuItem
        '
        Me.Cutscene20ToolStripMenuItem.Name = "Cutscene20ToolStripMenuItem"
        Me.Cutscene20ToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.Cutscene20ToolStripMenuItem.Text = "20 Cutscene Cameras..."
        '
        'FixSapienGuerillaToolStripMenuItem
        '
        Me.FixSapienGuerillaToolStripMenuItem.Name = "FixSapienGuerillaToolStripMenuItem"
        Me.FixSapienGuerillaToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.FixSapienGuerillaToolStripMenuItem.Text = "Fix Sapien/Guerilla..."
        '
        'SerialKeyToolStripMenuItem
        '
        Me.SerialKeyToolStripMenuItem.Name = "SerialKeyToolStripMenuItem"
        Me.SerialKeyToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.SerialKeyToolStripMenuItem.Text = "Serial Key..."
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 27)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(600, 300)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = ""
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(12, 333)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(600, 96)
        Me.RichTextBox2.TabIndex = 2
        Me.RichTextBox2.Text = ""
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 441)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "EHS - Easy Halo Scripter V2.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ScriptsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutsceneCamerasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KillerBoxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Cutscene17ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Cutscene18ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Cutscene19ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Cutscene20ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FixSapienGuerillaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SerialKeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
End Class
