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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.EXITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PAGEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YOUTUBEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CREDITSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.SCRIPT1 = New System.Windows.Forms.Button()
        Me.SCRIPT2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 374)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(1073, 306)
        Me.RichTextBox1.TabIndex = 3
        Me.RichTextBox1.Text = ""
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EXITToolStripMenuItem, Me.PAGEToolStripMenuItem, Me.YOUTUBEToolStripMenuItem, Me.CREDITSToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1097, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'EXITToolStripMenuItem
        '
        Me.EXITToolStripMenuItem.Name = "EXITToolStripMenuItem"
        Me.EXITToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.EXITToolStripMenuItem.Text = "EXIT"
        '
        'PAGEToolStripMenuItem
        '
        Me.PAGEToolStripMenuItem.Name = "PAGEToolStripMenuItem"
        Me.PAGEToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.PAGEToolStripMenuItem.Text = "PAGE"
        '
        'YOUTUBEToolStripMenuItem
        '
        Me.YOUTUBEToolStripMenuItem.Name = "YOUTUBEToolStripMenuItem"
        Me.YOUTUBEToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.YOUTUBEToolStripMenuItem.Text = "YOUTUBE"
        '
        'CREDITSToolStripMenuItem
        '
        Me.CREDITSToolStripMenuItem.Name = "CREDITSToolStripMenuItem"
        Me.CREDITSToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.CREDITSToolStripMenuItem.Text = "CREDITS"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(8, 43)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(125, 28)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "CREATE PED"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 356)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(638, 15)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "NOTE: text is copied automatically but if you want to copy again hover over the t" & _
    "ext and press ctrl+c"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(139, 43)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(124, 28)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "WEAPON PICKUPS"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(269, 43)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(124, 28)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "ATTACKING PED"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(399, 43)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(124, 28)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "OWN CHEAT"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'SCRIPT1
        '
        Me.SCRIPT1.Location = New System.Drawing.Point(529, 43)
        Me.SCRIPT1.Name = "SCRIPT1"
        Me.SCRIPT1.Size = New System.Drawing.Size(123, 28)
        Me.SCRIPT1.TabIndex = 12
        Me.SCRIPT1.Text = "MONEY"
        Me.SCRIPT1.UseVisualStyleBackColor = True
        '
        'SCRIPT2
        '
        Me.SCRIPT2.Location = New System.Drawing.Point(658, 43)
        Me.SCRIPT2.Name = "SCRIPT2"
        Me.SCRIPT2.Size = New System.Drawing.Size(123, 28)
        Me.SCRIPT2.TabIndex = 13
        Me.SCRIPT2.Text = "PARKED CAR"
        Me.SCRIPT2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(256, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(518, 73)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "BETA VERSION"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(345, 244)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(307, 29)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "More scripts coming soon..."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(70, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(896, 73)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "________________________"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(1097, 692)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SCRIPT2)
        Me.Controls.Add(Me.SCRIPT1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowIcon = False
        Me.Text = "CLEO SCRIPT GENERATOR"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents EXITToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PAGEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YOUTUBEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CREDITSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents SCRIPT1 As System.Windows.Forms.Button
    Friend WithEvents SCRIPT2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
