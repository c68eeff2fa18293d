<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.RightClickDropDown = New System.Windows.Forms.MenuStrip()
        Me.FirstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdFirstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdFirstFirstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightClickDropDown.SuspendLayout()
        Me.SuspendLayout()
        '
        'RightClickDropDown
        '
        Me.RightClickDropDown.AllowDrop = True
        Me.RightClickDropDown.Dock = System.Windows.Forms.DockStyle.None
        Me.RightClickDropDown.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirstToolStripMenuItem})
        Me.RightClickDropDown.Location = New System.Drawing.Point(34, 69)
        Me.RightClickDropDown.Name = "RightClickDropDown"
        Me.RightClickDropDown.Size = New System.Drawing.Size(140, 24)
        Me.RightClickDropDown.TabIndex = 1
        Me.RightClickDropDown.Text = "MenuStrip1"
        '
        'FirstToolStripMenuItem
        '
        Me.FirstToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SecondToolStripMenuItem, Me.ThirdToolStripMenuItem})
        Me.FirstToolStripMenuItem.Name = "FirstToolStripMenuItem"
        Me.FirstToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.FirstToolStripMenuItem.Text = "First"
        '
        'SecondToolStripMenuItem
        '
        Me.SecondToolStripMenuItem.Name = "SecondToolStripMenuItem"
        Me.SecondToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.SecondToolStripMenuItem.Text = "Second"
        '
        'ThirdToolStripMenuItem
        '
        Me.ThirdToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ThirdFirstToolStripMenuItem})
        Me.ThirdToolStripMenuItem.Name = "ThirdToolStripMenuItem"
        Me.ThirdToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.ThirdToolStripMenuItem.Text = "Third"
        '
        'ThirdFirstToolStripMenuItem
        '
        Me.ThirdFirstToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ThirdFirstFirstToolStripMenuItem})
        Me.ThirdFirstToolStripMenuItem.Name = "ThirdFirstToolStripMenuItem"
        Me.ThirdFirstToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.ThirdFirstToolStripMenuItem.Text = "Third First"
        '
        'ThirdFirstFirstToolStripMenuItem
        '
        Me.ThirdFirstFirstToolStripMenuItem.Name = "ThirdFirstFirstToolStripMenuItem"
        Me.ThirdFirstFirstToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ThirdFirstFirstToolStripMenuItem.Text = "Third First First"
        '
        'UserControl1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Red
        Me.Controls.Add(Me.RightClickDropDown)
        Me.Name = "UserControl1"
        Me.RightClickDropDown.ResumeLayout(False)
        Me.RightClickDropDown.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RightClickDropDown As System.Windows.Forms.MenuStrip
    Friend WithEvents FirstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdFirstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdFirstFirstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
