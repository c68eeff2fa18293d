<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.RightClickDropDown = New System.Windows.Forms.MenuStrip()
        Me.FirstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdFirstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdFirstFirstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserControl11 = New WindowsApplication2.UserControl1()
        Me.RightClickDropDown.SuspendLayout()
        Me.SuspendLayout()
        '
        'RightClickDropDown
        '
        Me.RightClickDropDown.AllowDrop = True
        Me.RightClickDropDown.Dock = System.Windows.Forms.DockStyle.None
        Me.RightClickDropDown.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirstToolStripMenuItem})
        Me.RightClickDropDown.Location = New System.Drawing.Point(31, 41)
        Me.RightClickDropDown.Name = "RightClickDropDown"
        Me.RightClickDropDown.Size = New System.Drawing.Size(140, 24)
        Me.RightClickDropDown.TabIndex = 0
        Me.RightClickDropDown.Text = "MenuStrip1"
        Me.RightClickDropDown.Visible = False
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
        'UserControl11
        '
        Me.UserControl11.BackColor = System.Drawing.Color.Red
        Me.UserControl11.Location = New System.Drawing.Point(184, 136)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(76, 66)
        Me.UserControl11.TabIndex = 1
        '
        'Form1
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.UserControl11)
        Me.Controls.Add(Me.RightClickDropDown)
        Me.MainMenuStrip = Me.RightClickDropDown
        Me.Name = "Form1"
        Me.Text = "Form1"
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
    Friend WithEvents UserControl11 As WindowsApplication2.UserControl1

End Class
