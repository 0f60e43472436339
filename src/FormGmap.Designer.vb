<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGmap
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LabelNumber = New System.Windows.Forms.Label()
        Me.LabelStreet = New System.Windows.Forms.Label()
        Me.LabelCity = New System.Windows.Forms.Label()
        Me.LabelState = New System.Windows.Forms.Label()
        Me.TextBoxNumber = New System.Windows.Forms.TextBox()
        Me.TextBoxState = New System.Windows.Forms.TextBox()
        Me.TextBoxCity = New System.Windows.Forms.TextBox()
        Me.TextBoxStreet = New System.Windows.Forms.TextBox()
        Me.ButtonBingMaps = New System.Windows.Forms.Button()
        Me.ButtonSearch = New System.Windows.Forms.Button()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonBingMaps)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonSearch)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBoxNumber)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBoxState)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBoxCity)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBoxStreet)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LabelNumber)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LabelStreet)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LabelCity)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LabelState)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.WebBrowser1)
        Me.SplitContainer1.Size = New System.Drawing.Size(889, 507)
        Me.SplitContainer1.SplitterDistance = 197
        Me.SplitContainer1.TabIndex = 0
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 25)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(688, 507)
        Me.WebBrowser1.TabIndex = 0
        '
        'LabelNumber
        '
        Me.LabelNumber.AutoSize = True
        Me.LabelNumber.Location = New System.Drawing.Point(27, 114)
        Me.LabelNumber.Name = "LabelNumber"
        Me.LabelNumber.Size = New System.Drawing.Size(42, 16)
        Me.LabelNumber.TabIndex = 13
        Me.LabelNumber.Text = "Number"
        '
        'LabelStreet
        '
        Me.LabelStreet.AutoSize = True
        Me.LabelStreet.Location = New System.Drawing.Point(27, 82)
        Me.LabelStreet.Name = "LabelStreet"
        Me.LabelStreet.Size = New System.Drawing.Size(32, 16)
        Me.LabelStreet.TabIndex = 12
        Me.LabelStreet.Text = "Street"
        '
        'LabelCity
        '
        Me.LabelCity.AutoSize = True
        Me.LabelCity.Location = New System.Drawing.Point(27, 50)
        Me.LabelCity.Name = "LabelCity"
        Me.LabelCity.Size = New System.Drawing.Size(26, 16)
        Me.LabelCity.TabIndex = 11
        Me.LabelCity.Text = "City"
        '
        'LabelState
        '
        Me.LabelState.AutoSize = True
        Me.LabelState.Location = New System.Drawing.Point(27, 23)
        Me.LabelState.Name = "LabelState"
        Me.LabelState.Size = New System.Drawing.Size(29, 16)
        Me.LabelState.TabIndex = 10
        Me.LabelState.Text = "State"
        '
        'TextBoxNumber
        '
        Me.TextBoxNumber.Location = New System.Drawing.Point(74, 111)
        Me.TextBoxNumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxNumber.Name = "TextBoxNumber"
        Me.TextBoxNumber.Size = New System.Drawing.Size(106, 21)
        Me.TextBoxNumber.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.TextBoxNumber, "Street")
        '
        'TextBoxState
        '
        Me.TextBoxState.Location = New System.Drawing.Point(74, 15)
        Me.TextBoxState.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxState.Name = "TextBoxState"
        Me.TextBoxState.Size = New System.Drawing.Size(106, 21)
        Me.TextBoxState.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBoxState, "State")
        '
        'TextBoxCity
        '
        Me.TextBoxCity.Location = New System.Drawing.Point(74, 47)
        Me.TextBoxCity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxCity.Name = "TextBoxCity"
        Me.TextBoxCity.Size = New System.Drawing.Size(106, 21)
        Me.TextBoxCity.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TextBoxCity, "City")
        '
        'TextBoxStreet
        '
        Me.TextBoxStreet.Location = New System.Drawing.Point(74, 79)
        Me.TextBoxStreet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxStreet.Name = "TextBoxStreet"
        Me.TextBoxStreet.Size = New System.Drawing.Size(106, 21)
        Me.TextBoxStreet.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TextBoxStreet, "Street")
        '
        'ButtonBingMaps
        '
        Me.ButtonBingMaps.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBingMaps.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBingMaps.Location = New System.Drawing.Point(30, 160)
        Me.ButtonBingMaps.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonBingMaps.Name = "ButtonBingMaps"
        Me.ButtonBingMaps.Size = New System.Drawing.Size(152, 28)
        Me.ButtonBingMaps.TabIndex = 5
        Me.ButtonBingMaps.Text = "Bing Maps"
        Me.ButtonBingMaps.UseVisualStyleBackColor = True
        '
        'ButtonSearch
        '
        Me.ButtonSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSearch.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSearch.Location = New System.Drawing.Point(30, 196)
        Me.ButtonSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonSearch.Name = "ButtonSearch"
        Me.ButtonSearch.Size = New System.Drawing.Size(152, 28)
        Me.ButtonSearch.TabIndex = 6
        Me.ButtonSearch.Text = "Google Maps"
        Me.ButtonSearch.UseVisualStyleBackColor = True
        '
        'FormGmap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(889, 507)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormGmap"
        Me.Text = "Maps"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ButtonBingMaps As System.Windows.Forms.Button
    Friend WithEvents ButtonSearch As System.Windows.Forms.Button
    Friend WithEvents TextBoxNumber As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxState As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCity As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStreet As System.Windows.Forms.TextBox
    Friend WithEvents LabelNumber As System.Windows.Forms.Label
    Friend WithEvents LabelStreet As System.Windows.Forms.Label
    Friend WithEvents LabelCity As System.Windows.Forms.Label
    Friend WithEvents LabelState As System.Windows.Forms.Label
End Class
