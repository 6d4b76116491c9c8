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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AM4KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AM5KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AM9KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FM625KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FM10KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FM125KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FM15KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WFMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WFM50KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WFM100KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WFM150KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WFM200KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LSBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LSB27KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LSB40KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USB1KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USB22KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USB27KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USB4KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(183, 44)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(118, 38)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Text = "100000"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(269, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "kHz"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Green
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(316, 44)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(55, 38)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "E"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.SteelBlue
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(8, 44)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(55, 38)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "R"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AMToolStripMenuItem, Me.FMToolStripMenuItem, Me.WFMToolStripMenuItem, Me.LSBToolStripMenuItem, Me.USBToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(384, 28)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AMToolStripMenuItem
        '
        Me.AMToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AM4KHzToolStripMenuItem, Me.AM5KHzToolStripMenuItem, Me.AM9KHzToolStripMenuItem})
        Me.AMToolStripMenuItem.Name = "AMToolStripMenuItem"
        Me.AMToolStripMenuItem.Size = New System.Drawing.Size(44, 24)
        Me.AMToolStripMenuItem.Text = "AM"
        '
        'AM4KHzToolStripMenuItem
        '
        Me.AM4KHzToolStripMenuItem.Name = "AM4KHzToolStripMenuItem"
        Me.AM4KHzToolStripMenuItem.Size = New System.Drawing.Size(142, 24)
        Me.AM4KHzToolStripMenuItem.Text = "AM 4 kHz"
        '
        'AM5KHzToolStripMenuItem
        '
        Me.AM5KHzToolStripMenuItem.Name = "AM5KHzToolStripMenuItem"
        Me.AM5KHzToolStripMenuItem.Size = New System.Drawing.Size(142, 24)
        Me.AM5KHzToolStripMenuItem.Text = "AM 5 kHz"
        '
        'AM9KHzToolStripMenuItem
        '
        Me.AM9KHzToolStripMenuItem.Name = "AM9KHzToolStripMenuItem"
        Me.AM9KHzToolStripMenuItem.Size = New System.Drawing.Size(142, 24)
        Me.AM9KHzToolStripMenuItem.Text = "AM 9 kHz"
        '
        'FMToolStripMenuItem
        '
        Me.FMToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FM625KHzToolStripMenuItem, Me.FM10KHzToolStripMenuItem, Me.FM125KHzToolStripMenuItem, Me.FM15KHzToolStripMenuItem})
        Me.FMToolStripMenuItem.Name = "FMToolStripMenuItem"
        Me.FMToolStripMenuItem.Size = New System.Drawing.Size(41, 24)
        Me.FMToolStripMenuItem.Text = "FM"
        '
        'FM625KHzToolStripMenuItem
        '
        Me.FM625KHzToolStripMenuItem.Name = "FM625KHzToolStripMenuItem"
        Me.FM625KHzToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.FM625KHzToolStripMenuItem.Text = "FM 6.25 kHz"
        '
        'FM10KHzToolStripMenuItem
        '
        Me.FM10KHzToolStripMenuItem.Name = "FM10KHzToolStripMenuItem"
        Me.FM10KHzToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.FM10KHzToolStripMenuItem.Text = "FM 10 kHz"
        '
        'FM125KHzToolStripMenuItem
        '
        Me.FM125KHzToolStripMenuItem.Name = "FM125KHzToolStripMenuItem"
        Me.FM125KHzToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.FM125KHzToolStripMenuItem.Text = "FM 12.5 kHz"
        '
        'FM15KHzToolStripMenuItem
        '
        Me.FM15KHzToolStripMenuItem.Name = "FM15KHzToolStripMenuItem"
        Me.FM15KHzToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.FM15KHzToolStripMenuItem.Text = "FM 15 kHz"
        '
        'WFMToolStripMenuItem
        '
        Me.WFMToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WFM50KHzToolStripMenuItem, Me.WFM100KHzToolStripMenuItem, Me.WFM150KHzToolStripMenuItem, Me.WFM200KHzToolStripMenuItem})
        Me.WFMToolStripMenuItem.Name = "WFMToolStripMenuItem"
        Me.WFMToolStripMenuItem.Size = New System.Drawing.Size(55, 24)
        Me.WFMToolStripMenuItem.Text = "WFM"
        '
        'WFM50KHzToolStripMenuItem
        '
        Me.WFM50KHzToolStripMenuItem.Name = "WFM50KHzToolStripMenuItem"
        Me.WFM50KHzToolStripMenuItem.Size = New System.Drawing.Size(169, 24)
        Me.WFM50KHzToolStripMenuItem.Text = "WFM 50 kHz"
        '
        'WFM100KHzToolStripMenuItem
        '
        Me.WFM100KHzToolStripMenuItem.Name = "WFM100KHzToolStripMenuItem"
        Me.WFM100KHzToolStripMenuItem.Size = New System.Drawing.Size(169, 24)
        Me.WFM100KHzToolStripMenuItem.Text = "WFM 100 kHz"
        '
        'WFM150KHzToolStripMenuItem
        '
        Me.WFM150KHzToolStripMenuItem.Name = "WFM150KHzToolStripMenuItem"
        Me.WFM150KHzToolStripMenuItem.Size = New System.Drawing.Size(169, 24)
        Me.WFM150KHzToolStripMenuItem.Text = "WFM 150 kHz"
        '
        'WFM200KHzToolStripMenuItem
        '
        Me.WFM200KHzToolStripMenuItem.Name = "WFM200KHzToolStripMenuItem"
        Me.WFM200KHzToolStripMenuItem.Size = New System.Drawing.Size(169, 24)
        Me.WFM200KHzToolStripMenuItem.Text = "WFM 200 kHz"
        '
        'LSBToolStripMenuItem
        '
        Me.LSBToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LSB27KHzToolStripMenuItem, Me.LSB40KHzToolStripMenuItem})
        Me.LSBToolStripMenuItem.Name = "LSBToolStripMenuItem"
        Me.LSBToolStripMenuItem.Size = New System.Drawing.Size(45, 24)
        Me.LSBToolStripMenuItem.Text = "LSB"
        '
        'LSB27KHzToolStripMenuItem
        '
        Me.LSB27KHzToolStripMenuItem.Name = "LSB27KHzToolStripMenuItem"
        Me.LSB27KHzToolStripMenuItem.Size = New System.Drawing.Size(154, 24)
        Me.LSB27KHzToolStripMenuItem.Text = "LSB 2.7 kHz"
        '
        'LSB40KHzToolStripMenuItem
        '
        Me.LSB40KHzToolStripMenuItem.Name = "LSB40KHzToolStripMenuItem"
        Me.LSB40KHzToolStripMenuItem.Size = New System.Drawing.Size(154, 24)
        Me.LSB40KHzToolStripMenuItem.Text = "LSB 4.0 kHz"
        '
        'USBToolStripMenuItem
        '
        Me.USBToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.USB1KHzToolStripMenuItem, Me.USB22KHzToolStripMenuItem, Me.USB27KHzToolStripMenuItem, Me.USB4KHzToolStripMenuItem})
        Me.USBToolStripMenuItem.Name = "USBToolStripMenuItem"
        Me.USBToolStripMenuItem.Size = New System.Drawing.Size(48, 24)
        Me.USBToolStripMenuItem.Text = "USB"
        '
        'USB1KHzToolStripMenuItem
        '
        Me.USB1KHzToolStripMenuItem.Name = "USB1KHzToolStripMenuItem"
        Me.USB1KHzToolStripMenuItem.Size = New System.Drawing.Size(157, 24)
        Me.USB1KHzToolStripMenuItem.Text = "USB 1 kHz"
        '
        'USB22KHzToolStripMenuItem
        '
        Me.USB22KHzToolStripMenuItem.Name = "USB22KHzToolStripMenuItem"
        Me.USB22KHzToolStripMenuItem.Size = New System.Drawing.Size(157, 24)
        Me.USB22KHzToolStripMenuItem.Text = "USB 2.2 kHz"
        '
        'USB27KHzToolStripMenuItem
        '
        Me.USB27KHzToolStripMenuItem.Name = "USB27KHzToolStripMenuItem"
        Me.USB27KHzToolStripMenuItem.Size = New System.Drawing.Size(157, 24)
        Me.USB27KHzToolStripMenuItem.Text = "USB 2.7 kHz"
        '
        'USB4KHzToolStripMenuItem
        '
        Me.USB4KHzToolStripMenuItem.Name = "USB4KHzToolStripMenuItem"
        Me.USB4KHzToolStripMenuItem.Size = New System.Drawing.Size(157, 24)
        Me.USB4KHzToolStripMenuItem.Text = "USB 4 kHz"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(69, 50)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(96, 27)
        Me.NumericUpDown1.TabIndex = 9
        Me.NumericUpDown1.Value = New Decimal(New Integer() {4545, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(69, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 17)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "port"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 105)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Démon kontrolér"
        Me.TopMost = True
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WFMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LSBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AM4KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AM5KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AM9KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FM625KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FM10KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FM125KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FM15KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WFM50KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WFM100KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WFM150KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WFM200KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LSB27KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LSB40KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USB1KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USB22KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USB27KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USB4KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
