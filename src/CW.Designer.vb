<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CW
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CW))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CHMODbox = New System.Windows.Forms.RichTextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.W1 = New System.Windows.Forms.CheckBox
        Me.E2 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.R0 = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.W0 = New System.Windows.Forms.CheckBox
        Me.R1 = New System.Windows.Forms.CheckBox
        Me.E0 = New System.Windows.Forms.CheckBox
        Me.R2 = New System.Windows.Forms.CheckBox
        Me.E1 = New System.Windows.Forms.CheckBox
        Me.W2 = New System.Windows.Forms.CheckBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.toCHMOD = New System.Windows.Forms.Button
        Me.Reset = New System.Windows.Forms.Button
        Me.toACL = New System.Windows.Forms.Button
        Me.ResetPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(292, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetPageToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SupportToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CHMODbox)
        Me.GroupBox1.Controls.Add(Me.toACL)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(267, 66)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "CHMOD Value:"
        '
        'CHMODbox
        '
        Me.CHMODbox.EnableAutoDragDrop = True
        Me.CHMODbox.Font = New System.Drawing.Font("Segoe UI", 12.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.CHMODbox, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.ErrorProvider.SetIconPadding(Me.CHMODbox, 4)
        Me.CHMODbox.Location = New System.Drawing.Point(24, 24)
        Me.CHMODbox.MaxLength = 3
        Me.CHMODbox.Multiline = False
        Me.CHMODbox.Name = "CHMODbox"
        Me.CHMODbox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.CHMODbox.Size = New System.Drawing.Size(62, 24)
        Me.CHMODbox.TabIndex = 0
        Me.CHMODbox.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.toCHMOD)
        Me.GroupBox2.Controls.Add(Me.Reset)
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 100)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(267, 154)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Windows ACL:"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.35294!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.88235!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.7451!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 29.80392!))
        Me.TableLayoutPanel1.Controls.Add(Me.W1, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.E2, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.R0, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.W0, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.R1, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.E0, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.R2, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.E1, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.W2, 3, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(255, 99)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'W1
        '
        Me.W1.AutoSize = True
        Me.W1.Location = New System.Drawing.Point(124, 51)
        Me.W1.Name = "W1"
        Me.W1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.W1.Size = New System.Drawing.Size(20, 14)
        Me.W1.TabIndex = 6
        Me.W1.UseVisualStyleBackColor = True
        '
        'E2
        '
        Me.E2.AutoSize = True
        Me.E2.Location = New System.Drawing.Point(181, 75)
        Me.E2.Name = "E2"
        Me.E2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.E2.Size = New System.Drawing.Size(20, 14)
        Me.E2.TabIndex = 10
        Me.E2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(59, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Owner"
        '
        'R0
        '
        Me.R0.AutoSize = True
        Me.R0.Location = New System.Drawing.Point(59, 27)
        Me.R0.Name = "R0"
        Me.R0.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.R0.Size = New System.Drawing.Size(20, 14)
        Me.R0.TabIndex = 2
        Me.R0.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Read"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(124, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Local"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Write"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(181, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Internet"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Execute"
        '
        'W0
        '
        Me.W0.AutoSize = True
        Me.W0.Location = New System.Drawing.Point(59, 51)
        Me.W0.Name = "W0"
        Me.W0.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.W0.Size = New System.Drawing.Size(20, 14)
        Me.W0.TabIndex = 3
        Me.W0.UseVisualStyleBackColor = True
        '
        'R1
        '
        Me.R1.AutoSize = True
        Me.R1.Location = New System.Drawing.Point(124, 27)
        Me.R1.Name = "R1"
        Me.R1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.R1.Size = New System.Drawing.Size(20, 14)
        Me.R1.TabIndex = 5
        Me.R1.UseVisualStyleBackColor = True
        '
        'E0
        '
        Me.E0.AutoSize = True
        Me.E0.Location = New System.Drawing.Point(59, 75)
        Me.E0.Name = "E0"
        Me.E0.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.E0.Size = New System.Drawing.Size(20, 14)
        Me.E0.TabIndex = 4
        Me.E0.UseVisualStyleBackColor = True
        '
        'R2
        '
        Me.R2.AutoSize = True
        Me.R2.Location = New System.Drawing.Point(181, 27)
        Me.R2.Name = "R2"
        Me.R2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.R2.Size = New System.Drawing.Size(20, 14)
        Me.R2.TabIndex = 8
        Me.R2.UseVisualStyleBackColor = True
        '
        'E1
        '
        Me.E1.AutoSize = True
        Me.E1.Location = New System.Drawing.Point(124, 75)
        Me.E1.Name = "E1"
        Me.E1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.E1.Size = New System.Drawing.Size(20, 14)
        Me.E1.TabIndex = 7
        Me.E1.UseVisualStyleBackColor = True
        '
        'W2
        '
        Me.W2.AutoSize = True
        Me.W2.Location = New System.Drawing.Point(181, 51)
        Me.W2.Name = "W2"
        Me.W2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.W2.Size = New System.Drawing.Size(20, 14)
        Me.W2.TabIndex = 9
        Me.W2.UseVisualStyleBackColor = True
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        Me.ErrorProvider.Icon = CType(resources.GetObject("ErrorProvider.Icon"), System.Drawing.Icon)
        '
        'toCHMOD
        '
        Me.toCHMOD.Image = My.Resources.Resources.arrow_refresh
        Me.toCHMOD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.toCHMOD.Location = New System.Drawing.Point(105, 120)
        Me.toCHMOD.Name = "toCHMOD"
        Me.toCHMOD.Size = New System.Drawing.Size(75, 28)
        Me.toCHMOD.TabIndex = 11
        Me.toCHMOD.Text = "    Convert"
        Me.toCHMOD.UseVisualStyleBackColor = True
        '
        'Reset
        '
        Me.Reset.Image = My.Resources.Resources.delete
        Me.Reset.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Reset.Location = New System.Drawing.Point(186, 120)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(75, 28)
        Me.Reset.TabIndex = 12
        Me.Reset.Text = "   C&lear"
        Me.Reset.UseVisualStyleBackColor = True
        '
        'toACL
        '
        Me.toACL.Image = My.Resources.Resources.arrow_refresh
        Me.toACL.Location = New System.Drawing.Point(92, 24)
        Me.toACL.Name = "toACL"
        Me.toACL.Size = New System.Drawing.Size(24, 24)
        Me.toACL.TabIndex = 1
        Me.toACL.UseVisualStyleBackColor = True
        '
        'ResetPageToolStripMenuItem
        '
        Me.ResetPageToolStripMenuItem.Image = My.Resources.Resources.delete
        Me.ResetPageToolStripMenuItem.Name = "ResetPageToolStripMenuItem"
        Me.ResetPageToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ResetPageToolStripMenuItem.Text = "&Reset Page"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.cancel
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'SupportToolStripMenuItem
        '
        Me.SupportToolStripMenuItem.Image = My.Resources.Resources.help
        Me.SupportToolStripMenuItem.Name = "SupportToolStripMenuItem"
        Me.SupportToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SupportToolStripMenuItem.Text = "&Support"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.information
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'CW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "CW"
        Me.Text = "CHMOD-Win 3.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents toACL As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents R0 As System.Windows.Forms.CheckBox
    Friend WithEvents W0 As System.Windows.Forms.CheckBox
    Friend WithEvents E0 As System.Windows.Forms.CheckBox
    Friend WithEvents R1 As System.Windows.Forms.CheckBox
    Friend WithEvents W1 As System.Windows.Forms.CheckBox
    Friend WithEvents E1 As System.Windows.Forms.CheckBox
    Friend WithEvents R2 As System.Windows.Forms.CheckBox
    Friend WithEvents W2 As System.Windows.Forms.CheckBox
    Friend WithEvents E2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents toCHMOD As System.Windows.Forms.Button
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents CHMODbox As System.Windows.Forms.RichTextBox
    Friend WithEvents ResetPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
