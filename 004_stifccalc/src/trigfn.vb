''' <summary>
''' The calculator's function panel; memory reads and clears its inv box.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class trigfn
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.inv = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'inv
        '
        Me.inv.AutoSize = True
        Me.inv.Location = New System.Drawing.Point(3, 3)
        Me.inv.Name = "inv"
        Me.inv.Text = "Inv"
        Me.inv.UseVisualStyleBackColor = True
        '
        'trigfn
        '
        Me.Controls.Add(Me.inv)
        Me.Name = "trigfn"
        Me.Size = New System.Drawing.Size(60, 26)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents inv As System.Windows.Forms.CheckBox
End Class
