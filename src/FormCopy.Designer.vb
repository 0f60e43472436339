<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCopy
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
        Me.DataGridViewCopy = New System.Windows.Forms.DataGridView()
        Me.ColumnTip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUmax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOmotac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnRsi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnRse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFaktorG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFaktorFrame = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFaktorAlfa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnNacinU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKompas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOrijentacija = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOpis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelCode = New System.Windows.Forms.Panel()
        Me.LabelCodeOut = New System.Windows.Forms.Label()
        Me.TextBoxCodeOut = New System.Windows.Forms.TextBox()
        Me.LabelCodeIn = New System.Windows.Forms.Label()
        Me.TextBoxCodeIn = New System.Windows.Forms.TextBox()
        CType(Me.DataGridViewCopy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCode.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewCopy
        '
        Me.DataGridViewCopy.AllowUserToAddRows = False
        Me.DataGridViewCopy.AllowUserToDeleteRows = False
        Me.DataGridViewCopy.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewCopy.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnTip, Me.ColumnNum, Me.ColumnID, Me.ColumnA, Me.ColumnU, Me.ColumnUmax, Me.ColumnOmotac, Me.ColumnRsi, Me.ColumnRse, Me.ColumnFx, Me.ColumnFaktorG, Me.ColumnFaktorFrame, Me.ColumnFaktorAlfa, Me.ColumnNacinU, Me.ColumnAE, Me.ColumnAS, Me.ColumnAW, Me.ColumnAN, Me.ColumnKompas, Me.ColumnOrijentacija, Me.ColumnOpis, Me.ColumnCode})
        Me.DataGridViewCopy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewCopy.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewCopy.Name = "DataGridViewCopy"
        Me.DataGridViewCopy.RowHeadersWidth = 20
        Me.DataGridViewCopy.Size = New System.Drawing.Size(800, 370)
        Me.DataGridViewCopy.TabIndex = 0
        '
        'ColumnTip
        '
        Me.ColumnTip.HeaderText = "Tip"
        Me.ColumnTip.Name = "ColumnTip"
        Me.ColumnTip.Width = 60
        '
        'ColumnNum
        '
        Me.ColumnNum.HeaderText = "Num"
        Me.ColumnNum.Name = "ColumnNum"
        Me.ColumnNum.Width = 60
        '
        'ColumnID
        '
        Me.ColumnID.HeaderText = "ID"
        Me.ColumnID.Name = "ColumnID"
        Me.ColumnID.Width = 60
        '
        'ColumnA
        '
        Me.ColumnA.HeaderText = "A"
        Me.ColumnA.Name = "ColumnA"
        Me.ColumnA.Width = 60
        '
        'ColumnU
        '
        Me.ColumnU.HeaderText = "U"
        Me.ColumnU.Name = "ColumnU"
        Me.ColumnU.Width = 60
        '
        'ColumnUmax
        '
        Me.ColumnUmax.HeaderText = "Umax"
        Me.ColumnUmax.Name = "ColumnUmax"
        Me.ColumnUmax.Width = 60
        '
        'ColumnOmotac
        '
        Me.ColumnOmotac.HeaderText = "Omotac"
        Me.ColumnOmotac.Name = "ColumnOmotac"
        Me.ColumnOmotac.Width = 60
        '
        'ColumnRsi
        '
        Me.ColumnRsi.HeaderText = "Rsi"
        Me.ColumnRsi.Name = "ColumnRsi"
        Me.ColumnRsi.Width = 60
        '
        'ColumnRse
        '
        Me.ColumnRse.HeaderText = "Rse"
        Me.ColumnRse.Name = "ColumnRse"
        Me.ColumnRse.Width = 60
        '
        'ColumnFx
        '
        Me.ColumnFx.HeaderText = "Fx"
        Me.ColumnFx.Name = "ColumnFx"
        Me.ColumnFx.Width = 60
        '
        'ColumnFaktorG
        '
        Me.ColumnFaktorG.HeaderText = "g"
        Me.ColumnFaktorG.Name = "ColumnFaktorG"
        Me.ColumnFaktorG.Width = 60
        '
        'ColumnFaktorFrame
        '
        Me.ColumnFaktorFrame.HeaderText = "Frame"
        Me.ColumnFaktorFrame.Name = "ColumnFaktorFrame"
        Me.ColumnFaktorFrame.Width = 60
        '
        'ColumnFaktorAlfa
        '
        Me.ColumnFaktorAlfa.HeaderText = "Alfa"
        Me.ColumnFaktorAlfa.Name = "ColumnFaktorAlfa"
        Me.ColumnFaktorAlfa.Width = 60
        '
        'ColumnNacinU
        '
        Me.ColumnNacinU.HeaderText = "NacinU"
        Me.ColumnNacinU.Name = "ColumnNacinU"
        Me.ColumnNacinU.Width = 60
        '
        'ColumnAE
        '
        Me.ColumnAE.HeaderText = "A E"
        Me.ColumnAE.Name = "ColumnAE"
        Me.ColumnAE.Width = 60
        '
        'ColumnAS
        '
        Me.ColumnAS.HeaderText = "A S"
        Me.ColumnAS.Name = "ColumnAS"
        Me.ColumnAS.Width = 60
        '
        'ColumnAW
        '
        Me.ColumnAW.HeaderText = "A W"
        Me.ColumnAW.Name = "ColumnAW"
        Me.ColumnAW.Width = 60
        '
        'ColumnAN
        '
        Me.ColumnAN.HeaderText = "A N"
        Me.ColumnAN.Name = "ColumnAN"
        Me.ColumnAN.Width = 60
        '
        'ColumnKompas
        '
        Me.ColumnKompas.HeaderText = "Kompas"
        Me.ColumnKompas.Name = "ColumnKompas"
        Me.ColumnKompas.Width = 60
        '
        'ColumnOrijentacija
        '
        Me.ColumnOrijentacija.HeaderText = "Orijentacija"
        Me.ColumnOrijentacija.Name = "ColumnOrijentacija"
        Me.ColumnOrijentacija.Width = 60
        '
        'ColumnOpis
        '
        Me.ColumnOpis.HeaderText = "Opis"
        Me.ColumnOpis.Name = "ColumnOpis"
        Me.ColumnOpis.Width = 150
        '
        'ColumnCode
        '
        Me.ColumnCode.HeaderText = "Code"
        Me.ColumnCode.Name = "ColumnCode"
        Me.ColumnCode.Width = 200
        '
        'PanelCode
        '
        Me.PanelCode.Controls.Add(Me.LabelCodeOut)
        Me.PanelCode.Controls.Add(Me.TextBoxCodeOut)
        Me.PanelCode.Controls.Add(Me.LabelCodeIn)
        Me.PanelCode.Controls.Add(Me.TextBoxCodeIn)
        Me.PanelCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelCode.Location = New System.Drawing.Point(0, 370)
        Me.PanelCode.Name = "PanelCode"
        Me.PanelCode.Size = New System.Drawing.Size(800, 80)
        Me.PanelCode.TabIndex = 1
        '
        'LabelCodeOut
        '
        Me.LabelCodeOut.AutoSize = True
        Me.LabelCodeOut.Location = New System.Drawing.Point(5, 10)
        Me.LabelCodeOut.Name = "LabelCodeOut"
        Me.LabelCodeOut.Size = New System.Drawing.Size(30, 13)
        Me.LabelCodeOut.TabIndex = 0
        Me.LabelCodeOut.Text = "Copy"
        '
        'TextBoxCodeOut
        '
        Me.TextBoxCodeOut.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxCodeOut.Location = New System.Drawing.Point(60, 7)
        Me.TextBoxCodeOut.Name = "TextBoxCodeOut"
        Me.TextBoxCodeOut.ReadOnly = True
        Me.TextBoxCodeOut.Size = New System.Drawing.Size(730, 20)
        Me.TextBoxCodeOut.TabIndex = 1
        '
        'LabelCodeIn
        '
        Me.LabelCodeIn.AutoSize = True
        Me.LabelCodeIn.Location = New System.Drawing.Point(5, 45)
        Me.LabelCodeIn.Name = "LabelCodeIn"
        Me.LabelCodeIn.Size = New System.Drawing.Size(34, 13)
        Me.LabelCodeIn.TabIndex = 2
        Me.LabelCodeIn.Text = "Paste"
        '
        'TextBoxCodeIn
        '
        Me.TextBoxCodeIn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxCodeIn.Location = New System.Drawing.Point(60, 42)
        Me.TextBoxCodeIn.Name = "TextBoxCodeIn"
        Me.TextBoxCodeIn.ReadOnly = True
        Me.TextBoxCodeIn.Size = New System.Drawing.Size(730, 20)
        Me.TextBoxCodeIn.TabIndex = 3
        '
        'FormCopy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.DataGridViewCopy)
        Me.Controls.Add(Me.PanelCode)
        Me.Name = "FormCopy"
        Me.Text = "Copy / Paste"
        CType(Me.DataGridViewCopy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCode.ResumeLayout(False)
        Me.PanelCode.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewCopy As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnTip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUmax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOmotac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRsi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFaktorG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFaktorFrame As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFaktorAlfa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnNacinU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAW As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKompas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOrijentacija As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOpis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelCode As System.Windows.Forms.Panel
    Friend WithEvents LabelCodeOut As System.Windows.Forms.Label
    Friend WithEvents TextBoxCodeOut As System.Windows.Forms.TextBox
    Friend WithEvents LabelCodeIn As System.Windows.Forms.Label
    Friend WithEvents TextBoxCodeIn As System.Windows.Forms.TextBox
End Class
