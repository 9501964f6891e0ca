<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class calculator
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PolarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.expression = New System.Windows.Forms.TextBox()
        Me.eqls = New System.Windows.Forms.Button()
        Me.L = New System.Windows.Forms.Button()
        Me.Angle = New System.Windows.Forms.ComboBox()
        Me.trigfn = New stifc_calc.trigfn()
        Me.comment = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(330, 24)
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PolarToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'PolarToolStripMenuItem
        '
        Me.PolarToolStripMenuItem.CheckOnClick = True
        Me.PolarToolStripMenuItem.Name = "PolarToolStripMenuItem"
        Me.PolarToolStripMenuItem.Text = "Polar"
        '
        'expression
        '
        Me.expression.Font = New System.Drawing.Font("Corbel", 12.0!)
        Me.expression.Location = New System.Drawing.Point(12, 32)
        Me.expression.Name = "expression"
        Me.expression.Size = New System.Drawing.Size(306, 27)
        Me.expression.TabIndex = 0
        '
        'eqls
        '
        Me.eqls.Location = New System.Drawing.Point(274, 66)
        Me.eqls.Name = "eqls"
        Me.eqls.Size = New System.Drawing.Size(44, 26)
        Me.eqls.TabIndex = 1
        Me.eqls.Text = "="
        Me.eqls.UseVisualStyleBackColor = True
        '
        'L
        '
        Me.L.Location = New System.Drawing.Point(224, 66)
        Me.L.Name = "L"
        Me.L.Size = New System.Drawing.Size(44, 26)
        Me.L.TabIndex = 2
        Me.L.Text = "∠"
        Me.L.UseVisualStyleBackColor = True
        '
        'Angle
        '
        Me.Angle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Angle.Items.AddRange(New Object() {"radian", "degree", "grade"})
        Me.Angle.Location = New System.Drawing.Point(78, 68)
        Me.Angle.Name = "Angle"
        Me.Angle.Size = New System.Drawing.Size(100, 21)
        Me.Angle.TabIndex = 3
        '
        'trigfn
        '
        Me.trigfn.Location = New System.Drawing.Point(12, 66)
        Me.trigfn.Name = "trigfn"
        Me.trigfn.TabIndex = 4
        '
        'comment
        '
        Me.comment.Location = New System.Drawing.Point(12, 100)
        Me.comment.Multiline = True
        Me.comment.Name = "comment"
        Me.comment.ReadOnly = True
        Me.comment.Size = New System.Drawing.Size(306, 60)
        Me.comment.TabIndex = 5
        Me.comment.TabStop = False
        '
        'calculator
        '
        Me.AcceptButton = Me.eqls
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 172)
        Me.Controls.Add(Me.comment)
        Me.Controls.Add(Me.trigfn)
        Me.Controls.Add(Me.Angle)
        Me.Controls.Add(Me.L)
        Me.Controls.Add(Me.eqls)
        Me.Controls.Add(Me.expression)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "calculator"
        Me.Text = "Scientific Calculator"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PolarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents expression As System.Windows.Forms.TextBox
    Friend WithEvents eqls As System.Windows.Forms.Button
    Friend WithEvents L As System.Windows.Forms.Button
    Friend WithEvents Angle As System.Windows.Forms.ComboBox
    Friend WithEvents trigfn As stifc_calc.trigfn
    Friend WithEvents comment As System.Windows.Forms.TextBox
End Class
