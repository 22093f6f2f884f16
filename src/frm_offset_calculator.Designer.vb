<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_offset_calculator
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
        Me.components = New System.ComponentModel.Container
        Dim resources  As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_offset_calculator))
        Me.btn_sub = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt_code_address = New System.Windows.Forms.TextBox
        Me.txt_offset = New System.Windows.Forms.TextBox
        Me.txt_answer = New System.Windows.Forms.TextBox
        Me.btn_add = New System.Windows.Forms.Button
        Me.con_address = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.con_offset = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.con_address.SuspendLayout()
        Me.con_offset.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_sub
        '
        Me.btn_sub.Location = New System.Drawing.Point(144, 64)
        Me.btn_sub.Name = "btn_sub"
        Me.btn_sub.Size = New System.Drawing.Size(65, 23)
        Me.btn_sub.TabIndex = 0
        Me.btn_sub.Text = "Subtract"
        Me.btn_sub.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Code Address"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Offset"
        '
        'txt_code_address
        '
        Me.txt_code_address.ContextMenuStrip = Me.con_address
        Me.txt_code_address.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_code_address.Location = New System.Drawing.Point(15, 25)
        Me.txt_code_address.MaxLength = 8
        Me.txt_code_address.Name = "txt_code_address"
        Me.txt_code_address.Size = New System.Drawing.Size(117, 20)
        Me.txt_code_address.TabIndex = 3
        '
        'txt_offset
        '
        Me.txt_offset.ContextMenuStrip = Me.con_offset
        Me.txt_offset.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_offset.Location = New System.Drawing.Point(15, 64)
        Me.txt_offset.MaxLength = 8
        Me.txt_offset.Name = "txt_offset"
        Me.txt_offset.Size = New System.Drawing.Size(117, 20)
        Me.txt_offset.TabIndex = 4
        '
        'txt_answer
        '
        Me.txt_answer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_answer.Location = New System.Drawing.Point(15, 102)
        Me.txt_answer.MaxLength = 8
        Me.txt_answer.Name = "txt_answer"
        Me.txt_answer.ReadOnly = True
        Me.txt_answer.Size = New System.Drawing.Size(117, 20)
        Me.txt_answer.TabIndex = 5
        '
        'btn_add
        '
        Me.btn_add.Location = New System.Drawing.Point(144, 25)
        Me.btn_add.Name = "btn_add"
        Me.btn_add.Size = New System.Drawing.Size(65, 23)
        Me.btn_add.TabIndex = 6
        Me.btn_add.Text = "Add"
        Me.btn_add.UseVisualStyleBackColor = True
        '
        'con_address
        '
        Me.con_address.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem})
        Me.con_address.Name = "con_address"
        Me.con_address.Size = New System.Drawing.Size(113, 48)
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'con_offset
        '
        Me.con_offset.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem1})
        Me.con_offset.Name = "con_offset"
        Me.con_offset.Size = New System.Drawing.Size(153, 70)
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste"
        '
        'frm_offset_calculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(221, 137)
        Me.Controls.Add(Me.btn_add)
        Me.Controls.Add(Me.txt_answer)
        Me.Controls.Add(Me.txt_offset)
        Me.Controls.Add(Me.txt_code_address)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_sub)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(229, 170)
        Me.MinimumSize = New System.Drawing.Size(229, 170)
        Me.Name = "frm_offset_calculator"
        Me.Text = "Offset Calculator"
        Me.con_address.ResumeLayout(False)
        Me.con_offset.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_sub As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_code_address As System.Windows.Forms.TextBox
    Friend WithEvents txt_offset As System.Windows.Forms.TextBox
    Friend WithEvents txt_answer As System.Windows.Forms.TextBox
    Friend WithEvents btn_add As System.Windows.Forms.Button
    Friend WithEvents con_address As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents con_offset As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
