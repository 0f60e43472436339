<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAlfa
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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zid, svetli premaz")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zid, prekriven premazom ili svetlim slojem maltera")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zid, tamni premaz ili zidan ciglom od sljake")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Krov, metal (sjajan)")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Krov, crep crven")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Krov, tamna povrsina")
        Me.LabelNaslov = New System.Windows.Forms.Label()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.LabelAlfa = New System.Windows.Forms.Label()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusSource = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusControl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelNaslov
        '
        Me.LabelNaslov.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelNaslov.Location = New System.Drawing.Point(12, 9)
        Me.LabelNaslov.Name = "LabelNaslov"
        Me.LabelNaslov.Size = New System.Drawing.Size(351, 54)
        Me.LabelNaslov.TabIndex = 0
        Me.LabelNaslov.Text = "Naslov"
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(34, 85)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "Node0"
        TreeNode1.Tag = "4"
        TreeNode1.Text = "Zid, svetli premaz"
        TreeNode2.Name = "Node1"
        TreeNode2.Tag = "6"
        TreeNode2.Text = "Zid, prekriven premazom ili svetlim slojem maltera"
        TreeNode3.Name = "Node2"
        TreeNode3.Tag = "8"
        TreeNode3.Text = "Zid, tamni premaz ili zidan ciglom od sljake"
        TreeNode4.Name = "Node3"
        TreeNode4.Tag = "2"
        TreeNode4.Text = "Krov, metal (sjajan)"
        TreeNode5.Name = "Node4"
        TreeNode5.Tag = "6"
        TreeNode5.Text = "Krov, crep crven"
        TreeNode6.Name = "Node5"
        TreeNode6.Tag = "8"
        TreeNode6.Text = "Krov, tamna povrsina"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6})
        Me.TreeView1.Size = New System.Drawing.Size(302, 140)
        Me.TreeView1.TabIndex = 1
        '
        'LabelAlfa
        '
        Me.LabelAlfa.AutoSize = True
        Me.LabelAlfa.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAlfa.Location = New System.Drawing.Point(68, 239)
        Me.LabelAlfa.Name = "LabelAlfa"
        Me.LabelAlfa.Size = New System.Drawing.Size(28, 16)
        Me.LabelAlfa.TabIndex = 2
        Me.LabelAlfa.Text = "Alfa"
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(135, 232)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(116, 35)
        Me.ButtonOK.TabIndex = 12
        Me.ButtonOK.Text = "OK - transfer"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusSource, Me.ToolStripStatusControl})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 302)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(375, 22)
        Me.StatusStrip1.TabIndex = 13
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusSource
        '
        Me.ToolStripStatusSource.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusSource.Name = "ToolStripStatusSource"
        Me.ToolStripStatusSource.Size = New System.Drawing.Size(36, 17)
        Me.ToolStripStatusSource.Text = "Source"
        '
        'ToolStripStatusControl
        '
        Me.ToolStripStatusControl.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusControl.Name = "ToolStripStatusControl"
        Me.ToolStripStatusControl.Size = New System.Drawing.Size(36, 17)
        Me.ToolStripStatusControl.Text = "Control"
        '
        'FormAlfa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(375, 324)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.LabelAlfa)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.LabelNaslov)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormAlfa"
        Me.Text = "Alfa koeficijenti"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelNaslov As System.Windows.Forms.Label
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents LabelAlfa As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusSource As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusControl As System.Windows.Forms.ToolStripStatusLabel
End Class
