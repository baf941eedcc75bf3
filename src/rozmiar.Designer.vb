<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rozmiar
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.bt_5 = New System.Windows.Forms.Button
        Me.bt_4 = New System.Windows.Forms.Button
        Me.bt_3 = New System.Windows.Forms.Button
        Me.bt_2 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.bt_5)
        Me.Panel1.Controls.Add(Me.bt_4)
        Me.Panel1.Controls.Add(Me.bt_3)
        Me.Panel1.Controls.Add(Me.bt_2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(100, 80)
        Me.Panel1.TabIndex = 16
        '
        'bt_5
        '
        Me.bt_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt_5.Location = New System.Drawing.Point(0, 60)
        Me.bt_5.Name = "bt_5"
        Me.bt_5.Size = New System.Drawing.Size(100, 20)
        Me.bt_5.TabIndex = 19
        Me.bt_5.Text = "FULL SCREEN"
        Me.bt_5.UseVisualStyleBackColor = True
        '
        'bt_4
        '
        Me.bt_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt_4.Location = New System.Drawing.Point(0, 40)
        Me.bt_4.Name = "bt_4"
        Me.bt_4.Size = New System.Drawing.Size(100, 20)
        Me.bt_4.TabIndex = 18
        Me.bt_4.Text = "1024 x 768"
        Me.bt_4.UseVisualStyleBackColor = True
        '
        'bt_3
        '
        Me.bt_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt_3.Location = New System.Drawing.Point(0, 20)
        Me.bt_3.Name = "bt_3"
        Me.bt_3.Size = New System.Drawing.Size(100, 20)
        Me.bt_3.TabIndex = 17
        Me.bt_3.Text = "800 x 600"
        Me.bt_3.UseVisualStyleBackColor = True
        '
        'bt_2
        '
        Me.bt_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt_2.Location = New System.Drawing.Point(0, 0)
        Me.bt_2.Name = "bt_2"
        Me.bt_2.Size = New System.Drawing.Size(100, 20)
        Me.bt_2.TabIndex = 16
        Me.bt_2.Text = "640 x 480"
        Me.bt_2.UseVisualStyleBackColor = True
        '
        'rozmiar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(100, 80)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "rozmiar"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "size"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Red
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents bt_5 As System.Windows.Forms.Button
    Friend WithEvents bt_4 As System.Windows.Forms.Button
    Friend WithEvents bt_3 As System.Windows.Forms.Button
    Friend WithEvents bt_2 As System.Windows.Forms.Button
End Class
