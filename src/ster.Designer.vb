<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ster
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ms_menu = New System.Windows.Forms.MenuStrip()
        Me.mi_info = New System.Windows.Forms.ToolStripMenuItem()
        Me.mi_size = New System.Windows.Forms.ToolStripMenuItem()
        Me.nr_w = New System.Windows.Forms.NumericUpDown()
        Me.nr_h = New System.Windows.Forms.NumericUpDown()
        Me.lbl_x = New System.Windows.Forms.Label()
        Me.ms_menu.SuspendLayout()
        CType(Me.nr_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nr_h, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ms_menu
        '
        Me.ms_menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mi_info, Me.mi_size})
        Me.ms_menu.Location = New System.Drawing.Point(0, 0)
        Me.ms_menu.Name = "ms_menu"
        Me.ms_menu.TabIndex = 0
        '
        'mi_info
        '
        Me.mi_info.Image = Global.GMG.My.Resources.Resources.gmg32
        Me.mi_info.Name = "mi_info"
        Me.mi_info.Text = "Info"
        '
        'mi_size
        '
        Me.mi_size.Image = Global.GMG.My.Resources.Resources.gmg32
        Me.mi_size.Name = "mi_size"
        Me.mi_size.Text = "size"
        '
        'nr_w
        '
        Me.nr_w.Location = New System.Drawing.Point(12, 50)
        Me.nr_w.Maximum = New Decimal(New Integer() {16384, 0, 0, 0})
        Me.nr_w.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nr_w.Name = "nr_w"
        Me.nr_w.Size = New System.Drawing.Size(60, 20)
        Me.nr_w.TabIndex = 1
        Me.nr_w.Value = New Decimal(New Integer() {640, 0, 0, 0})
        '
        'lbl_x
        '
        Me.lbl_x.AutoSize = True
        Me.lbl_x.Location = New System.Drawing.Point(78, 52)
        Me.lbl_x.Name = "lbl_x"
        Me.lbl_x.Text = "x"
        '
        'nr_h
        '
        Me.nr_h.Location = New System.Drawing.Point(96, 50)
        Me.nr_h.Maximum = New Decimal(New Integer() {16384, 0, 0, 0})
        Me.nr_h.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nr_h.Name = "nr_h"
        Me.nr_h.Size = New System.Drawing.Size(60, 20)
        Me.nr_h.TabIndex = 2
        Me.nr_h.Value = New Decimal(New Integer() {480, 0, 0, 0})
        '
        'ster
        '
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.nr_w)
        Me.Controls.Add(Me.lbl_x)
        Me.Controls.Add(Me.nr_h)
        Me.Controls.Add(Me.ms_menu)
        Me.MainMenuStrip = Me.ms_menu
        Me.Name = "ster"
        Me.Text = "GMG"
        Me.ms_menu.ResumeLayout(False)
        Me.ms_menu.PerformLayout()
        CType(Me.nr_w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nr_h, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ms_menu As System.Windows.Forms.MenuStrip
    Friend WithEvents mi_info As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mi_size As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nr_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents nr_h As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_x As System.Windows.Forms.Label
End Class
