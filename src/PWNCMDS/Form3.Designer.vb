Namespace PWNCMDS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HScrollBar4 = New System.Windows.Forms.HScrollBar()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.cCheckZ = New System.Windows.Forms.Timer(Me.components)
        Me.pnlColor = New System.Windows.Forms.Panel()
        Me.txtB = New System.Windows.Forms.TextBox()
        Me.txtColorCode = New System.Windows.Forms.TextBox()
        Me.txtG = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtR = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.pnlColor.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HScrollBar3
        '
        Me.HScrollBar3.Location = New System.Drawing.Point(100, 50)
        Me.HScrollBar3.Maximum = 264
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.Size = New System.Drawing.Size(186, 17)
        Me.HScrollBar3.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.HScrollBar3, "Blue" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blue Value of Color")
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Location = New System.Drawing.Point(3, 33)
        Me.HScrollBar2.Maximum = 264
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(186, 17)
        Me.HScrollBar2.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.HScrollBar2, "Green" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Green Value of Color")
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(3, 16)
        Me.HScrollBar1.Maximum = 264
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(186, 17)
        Me.HScrollBar1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.HScrollBar1, "Red" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red Value of Color")
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(62, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(168, 46)
        Me.Panel1.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Panel1, "Color without Transparency Value")
        Me.Panel1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(14, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Without Transparency Color"
        Me.ToolTip1.SetToolTip(Me.Label1, "Color without Transparency Value")
        '
        'HScrollBar4
        '
        Me.HScrollBar4.Location = New System.Drawing.Point(100, 67)
        Me.HScrollBar4.Maximum = 264
        Me.HScrollBar4.Name = "HScrollBar4"
        Me.HScrollBar4.Size = New System.Drawing.Size(186, 17)
        Me.HScrollBar4.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.HScrollBar4, "Transparency of Color")
        Me.HScrollBar4.Value = 246
        '
        'txtA
        '
        Me.txtA.Location = New System.Drawing.Point(3, 67)
        Me.txtA.Name = "txtA"
        Me.txtA.Size = New System.Drawing.Size(94, 20)
        Me.txtA.TabIndex = 22
        '
        'cCheckZ
        '
        Me.cCheckZ.Enabled = True
        Me.cCheckZ.Interval = 1
        '
        'pnlColor
        '
        Me.pnlColor.BackColor = System.Drawing.Color.White
        Me.pnlColor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlColor.Controls.Add(Me.Panel1)
        Me.pnlColor.Location = New System.Drawing.Point(3, 3)
        Me.pnlColor.Name = "pnlColor"
        Me.pnlColor.Size = New System.Drawing.Size(283, 89)
        Me.pnlColor.TabIndex = 17
        '
        'txtB
        '
        Me.txtB.Location = New System.Drawing.Point(3, 50)
        Me.txtB.Name = "txtB"
        Me.txtB.Size = New System.Drawing.Size(94, 20)
        Me.txtB.TabIndex = 21
        '
        'txtColorCode
        '
        Me.txtColorCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtColorCode.Location = New System.Drawing.Point(3, 195)
        Me.txtColorCode.Name = "txtColorCode"
        Me.txtColorCode.ReadOnly = True
        Me.txtColorCode.Size = New System.Drawing.Size(286, 20)
        Me.txtColorCode.TabIndex = 18
        Me.txtColorCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG
        '
        Me.txtG.Location = New System.Drawing.Point(192, 30)
        Me.txtG.Name = "txtG"
        Me.txtG.Size = New System.Drawing.Size(91, 20)
        Me.txtG.TabIndex = 20
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtA)
        Me.GroupBox1.Controls.Add(Me.txtB)
        Me.GroupBox1.Controls.Add(Me.txtG)
        Me.GroupBox1.Controls.Add(Me.txtR)
        Me.GroupBox1.Controls.Add(Me.HScrollBar4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 98)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(289, 91)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Color Red, Green, Blue, Transparent"
        '
        'txtR
        '
        Me.txtR.Location = New System.Drawing.Point(192, 13)
        Me.txtR.Name = "txtR"
        Me.txtR.Size = New System.Drawing.Size(91, 20)
        Me.txtR.TabIndex = 19
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(100, 221)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 20
        Me.Button2.Text = "&OK"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 245)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.pnlColor)
        Me.Controls.Add(Me.txtColorCode)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Color Picker"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlColor.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HScrollBar3 As System.Windows.Forms.HScrollBar
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar4 As System.Windows.Forms.HScrollBar
    Private WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents cCheckZ As System.Windows.Forms.Timer
    Private WithEvents pnlColor As System.Windows.Forms.Panel
    Private WithEvents txtB As System.Windows.Forms.TextBox
    Public WithEvents txtColorCode As System.Windows.Forms.TextBox
    Private WithEvents txtG As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents txtR As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
End Namespace
