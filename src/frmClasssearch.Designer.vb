<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClasssearch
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
        Me.cmsclass = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnSelectallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.G1 = New System.Windows.Forms.GroupBox()
        Me.gender = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Classeschk = New System.Windows.Forms.CheckedListBox()
        Me.cmsclass.SuspendLayout()
        Me.G1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmsclass
        '
        Me.cmsclass.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.UnSelectallToolStripMenuItem})
        Me.cmsclass.Name = "ContextMenuStrip1"
        Me.cmsclass.Size = New System.Drawing.Size(133, 48)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(132, 22)
        Me.ToolStripMenuItem1.Text = "Selectall"
        '
        'UnSelectallToolStripMenuItem
        '
        Me.UnSelectallToolStripMenuItem.Name = "UnSelectallToolStripMenuItem"
        Me.UnSelectallToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.UnSelectallToolStripMenuItem.Text = "UnSelectall"
        '
        'G1
        '
        Me.G1.Controls.Add(Me.gender)
        Me.G1.Controls.Add(Me.Button2)
        Me.G1.Dock = System.Windows.Forms.DockStyle.Top
        Me.G1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G1.Location = New System.Drawing.Point(0, 0)
        Me.G1.Name = "G1"
        Me.G1.Size = New System.Drawing.Size(404, 45)
        Me.G1.TabIndex = 28
        Me.G1.TabStop = False
        Me.G1.Text = "Gender"
        Me.G1.Visible = False
        '
        'gender
        '
        Me.gender.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gender.FormattingEnabled = True
        Me.gender.Items.AddRange(New Object() {"MALE", "FEMALE"})
        Me.gender.Location = New System.Drawing.Point(3, 18)
        Me.gender.Name = "gender"
        Me.gender.Size = New System.Drawing.Size(398, 24)
        Me.gender.TabIndex = 21
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(291, 250)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(101, 32)
        Me.Button2.TabIndex = 20
        Me.Button2.Text = "Submit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.Classeschk)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(0, 45)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(404, 354)
        Me.GroupBox4.TabIndex = 29
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Classes"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(291, 250)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 32)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "Submit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Classeschk
        '
        Me.Classeschk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Classeschk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Classeschk.FormattingEnabled = True
        Me.Classeschk.Location = New System.Drawing.Point(3, 18)
        Me.Classeschk.Name = "Classeschk"
        Me.Classeschk.Size = New System.Drawing.Size(398, 333)
        Me.Classeschk.TabIndex = 19
        '
        'frmClasssearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 399)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.G1)
        Me.Name = "frmClasssearch"
        Me.Text = "Section...."
        Me.cmsclass.ResumeLayout(False)
        Me.G1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmsclass As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnSelectallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents gender As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Classeschk As System.Windows.Forms.CheckedListBox
End Class
