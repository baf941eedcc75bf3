<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
    Friend WithEvents txt_opis As System.Windows.Forms.TextBox
    Friend WithEvents OKButton As System.Windows.Forms.Button


    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.txt_opis = New System.Windows.Forms.TextBox()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.pic_about = New System.Windows.Forms.PictureBox()
        Me.lbl_name = New System.Windows.Forms.Label()
        Me.lbl_copy = New System.Windows.Forms.Label()
        Me.chb_new = New System.Windows.Forms.CheckBox()
        Me.lbl_free = New System.Windows.Forms.Label()
        Me.chb_menu = New System.Windows.Forms.CheckBox()
        CType(Me.pic_about, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_opis
        '
        Me.txt_opis.Location = New System.Drawing.Point(11, 176)
        Me.txt_opis.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.txt_opis.Multiline = True
        Me.txt_opis.Name = "txt_opis"
        Me.txt_opis.ReadOnly = True
        Me.txt_opis.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_opis.Size = New System.Drawing.Size(371, 170)
        Me.txt_opis.TabIndex = 0
        Me.txt_opis.TabStop = False
        Me.txt_opis.Text = resources.GetString("txt_opis.Text")
        '
        'OKButton
        '
        Me.OKButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OKButton.Location = New System.Drawing.Point(160, 353)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 0
        Me.OKButton.Text = "&OK"
        '
        'pic_about
        '
        Me.pic_about.Image = Global.GMG.My.Resources.Resources.gmg32
        Me.pic_about.Location = New System.Drawing.Point(158, 9)
        Me.pic_about.Margin = New System.Windows.Forms.Padding(0)
        Me.pic_about.Name = "pic_about"
        Me.pic_about.Size = New System.Drawing.Size(32, 32)
        Me.pic_about.TabIndex = 1
        Me.pic_about.TabStop = False
        '
        'lbl_name
        '
        Me.lbl_name.AutoSize = True
        Me.lbl_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_name.Location = New System.Drawing.Point(110, 50)
        Me.lbl_name.Name = "lbl_name"
        Me.lbl_name.Size = New System.Drawing.Size(129, 15)
        Me.lbl_name.TabIndex = 2
        Me.lbl_name.Text = "Google Maps Grabber"
        '
        'lbl_copy
        '
        Me.lbl_copy.AutoSize = True
        Me.lbl_copy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_copy.Location = New System.Drawing.Point(111, 73)
        Me.lbl_copy.Name = "lbl_copy"
        Me.lbl_copy.Size = New System.Drawing.Size(141, 15)
        Me.lbl_copy.TabIndex = 3
        Me.lbl_copy.Text = "Copyright © 2012 by Sample Author"
        '
        'chb_new
        '
        Me.chb_new.AutoSize = True
        Me.chb_new.Checked = True
        Me.chb_new.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chb_new.Location = New System.Drawing.Point(12, 153)
        Me.chb_new.Name = "chb_new"
        Me.chb_new.Size = New System.Drawing.Size(330, 17)
        Me.chb_new.TabIndex = 6
        Me.chb_new.Text = "Show a message when new version is available (recommended)."
        Me.chb_new.UseVisualStyleBackColor = True
        '
        'lbl_free
        '
        Me.lbl_free.AutoSize = True
        Me.lbl_free.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_free.Location = New System.Drawing.Point(149, 98)
        Me.lbl_free.Name = "lbl_free"
        Me.lbl_free.Size = New System.Drawing.Size(59, 15)
        Me.lbl_free.TabIndex = 7
        Me.lbl_free.Text = "Freeware"
        '
        'chb_menu
        '
        Me.chb_menu.AutoSize = True
        Me.chb_menu.Checked = True
        Me.chb_menu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chb_menu.Location = New System.Drawing.Point(12, 130)
        Me.chb_menu.Name = "chb_menu"
        Me.chb_menu.Size = New System.Drawing.Size(113, 17)
        Me.chb_menu.TabIndex = 8
        Me.chb_menu.Text = "show menu labels."
        Me.chb_menu.UseVisualStyleBackColor = True
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(394, 383)
        Me.Controls.Add(Me.chb_menu)
        Me.Controls.Add(Me.lbl_free)
        Me.Controls.Add(Me.chb_new)
        Me.Controls.Add(Me.lbl_copy)
        Me.Controls.Add(Me.lbl_name)
        Me.Controls.Add(Me.pic_about)
        Me.Controls.Add(Me.txt_opis)
        Me.Controls.Add(Me.OKButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Info"
        Me.TopMost = True
        CType(Me.pic_about, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pic_about As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_name As System.Windows.Forms.Label
    Friend WithEvents lbl_copy As System.Windows.Forms.Label
    Friend WithEvents chb_new As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_free As System.Windows.Forms.Label
    Friend WithEvents chb_menu As System.Windows.Forms.CheckBox

End Class
