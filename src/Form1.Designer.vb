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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.fileMenuItem = New KadGen.WinFormSupport.SpecialMenuItem()
        Me.newMenuItem = New KadGen.WinFormSupport.SpecialMenuItem()
        Me.openMenuItem = New KadGen.WinFormSupport.SpecialMenuItem()
        Me.saveMenuItem = New KadGen.WinFormSupport.SpecialMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.nonStandardMenuItem1 = New KadGen.WinFormSupport.SpecialMenuItem()
        Me.nonStandardMenuItem2 = New KadGen.WinFormSupport.SpecialMenuItem()
        Me.nonStandardMenuItem3 = New KadGen.WinFormSupport.SpecialMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.exitMenuItem = New KadGen.WinFormSupport.SpecialMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fileMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(284, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'fileMenuItem
        '
        Me.fileMenuItem.AlwaysHidden = False
        Me.fileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.newMenuItem, Me.openMenuItem, Me.saveMenuItem, Me.ToolStripSeparator1, Me.nonStandardMenuItem1, Me.nonStandardMenuItem2, Me.nonStandardMenuItem3, Me.ToolStripSeparator2, Me.exitMenuItem})
        Me.fileMenuItem.IsStandardItem = False
        Me.fileMenuItem.Name = "fileMenuItem"
        Me.fileMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.fileMenuItem.Text = "File"
        '
        'newMenuItem
        '
        Me.newMenuItem.AlwaysHidden = False
        Me.newMenuItem.IsStandardItem = False
        Me.newMenuItem.Name = "newMenuItem"
        Me.newMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.newMenuItem.Text = "&New"
        '
        'openMenuItem
        '
        Me.openMenuItem.AlwaysHidden = False
        Me.openMenuItem.IsStandardItem = False
        Me.openMenuItem.Name = "openMenuItem"
        Me.openMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.openMenuItem.Text = "&Open"
        '
        'saveMenuItem
        '
        Me.saveMenuItem.AlwaysHidden = False
        Me.saveMenuItem.IsStandardItem = True
        Me.saveMenuItem.Name = "saveMenuItem"
        Me.saveMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.saveMenuItem.Text = "&Save"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(164, 6)
        '
        'nonStandardMenuItem1
        '
        Me.nonStandardMenuItem1.AlwaysHidden = False
        Me.nonStandardMenuItem1.IsStandardItem = False
        Me.nonStandardMenuItem1.Name = "nonStandardMenuItem1"
        Me.nonStandardMenuItem1.Size = New System.Drawing.Size(167, 22)
        Me.nonStandardMenuItem1.Text = "Rarely Used Item"
        '
        'nonStandardMenuItem2
        '
        Me.nonStandardMenuItem2.AlwaysHidden = False
        Me.nonStandardMenuItem2.IsStandardItem = False
        Me.nonStandardMenuItem2.Name = "nonStandardMenuItem2"
        Me.nonStandardMenuItem2.Size = New System.Drawing.Size(167, 22)
        Me.nonStandardMenuItem2.Text = "Another rare item"
        '
        'nonStandardMenuItem3
        '
        Me.nonStandardMenuItem3.AlwaysHidden = False
        Me.nonStandardMenuItem3.IsStandardItem = False
        Me.nonStandardMenuItem3.Name = "nonStandardMenuItem3"
        Me.nonStandardMenuItem3.Size = New System.Drawing.Size(167, 22)
        Me.nonStandardMenuItem3.Text = "One more item"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(164, 6)
        '
        'exitMenuItem
        '
        Me.exitMenuItem.AlwaysHidden = False
        Me.exitMenuItem.IsStandardItem = False
        Me.exitMenuItem.Name = "exitMenuItem"
        Me.exitMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.exitMenuItem.Text = "E&xit"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 264)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents fileMenuItem As KadGen.WinFormSupport.SpecialMenuItem
    Friend WithEvents newMenuItem As KadGen.WinFormSupport.SpecialMenuItem
    Friend WithEvents openMenuItem As KadGen.WinFormSupport.SpecialMenuItem
    Friend WithEvents saveMenuItem As KadGen.WinFormSupport.SpecialMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents nonStandardMenuItem1 As KadGen.WinFormSupport.SpecialMenuItem
    Friend WithEvents nonStandardMenuItem2 As KadGen.WinFormSupport.SpecialMenuItem
    Friend WithEvents nonStandardMenuItem3 As KadGen.WinFormSupport.SpecialMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents exitMenuItem As KadGen.WinFormSupport.SpecialMenuItem

End Class
