Namespace WindowsApplication1
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cCMD = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.carDef = New System.Windows.Forms.TextBox()
        Me.VTTRUE = New System.Windows.Forms.ComboBox()
        Me.wInfo = New System.Windows.Forms.Button()
        Me.iInfo = New System.Windows.Forms.Button()
        Me.iID = New System.Windows.Forms.TextBox()
        Me.intCheck = New System.Windows.Forms.CheckBox()
        Me.incarCheck = New System.Windows.Forms.CheckBox()
        Me.wID = New System.Windows.Forms.TextBox()
        Me.wCheck = New System.Windows.Forms.CheckBox()
        Me.cCheck = New System.Windows.Forms.CheckBox()
        Me.pLocation = New System.Windows.Forms.TextBox()
        Me.pCheck = New System.Windows.Forms.CheckBox()
        Me.aCheck = New System.Windows.Forms.CheckBox()
        Me.vCheck = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CheckS = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cCMD)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.carDef)
        Me.GroupBox1.Controls.Add(Me.VTTRUE)
        Me.GroupBox1.Controls.Add(Me.wInfo)
        Me.GroupBox1.Controls.Add(Me.iInfo)
        Me.GroupBox1.Controls.Add(Me.iID)
        Me.GroupBox1.Controls.Add(Me.intCheck)
        Me.GroupBox1.Controls.Add(Me.incarCheck)
        Me.GroupBox1.Controls.Add(Me.wID)
        Me.GroupBox1.Controls.Add(Me.wCheck)
        Me.GroupBox1.Controls.Add(Me.cCheck)
        Me.GroupBox1.Controls.Add(Me.pLocation)
        Me.GroupBox1.Controls.Add(Me.pCheck)
        Me.GroupBox1.Controls.Add(Me.aCheck)
        Me.GroupBox1.Controls.Add(Me.vCheck)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(389, 173)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'cCMD
        '
        Me.cCMD.Location = New System.Drawing.Point(187, 127)
        Me.cCMD.Name = "cCMD"
        Me.cCMD.Size = New System.Drawing.Size(146, 21)
        Me.cCMD.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(198, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Command without ' / '"
        '
        'carDef
        '
        Me.carDef.Location = New System.Drawing.Point(278, 17)
        Me.carDef.Name = "carDef"
        Me.carDef.Size = New System.Drawing.Size(55, 21)
        Me.carDef.TabIndex = 6
        Me.carDef.Text = "Define"
        '
        'VTTRUE
        '
        Me.VTTRUE.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.VTTRUE.FormattingEnabled = True
        Me.VTTRUE.Items.AddRange(New Object() {"0", "1"})
        Me.VTTRUE.Location = New System.Drawing.Point(90, 15)
        Me.VTTRUE.Name = "VTTRUE"
        Me.VTTRUE.Size = New System.Drawing.Size(33, 21)
        Me.VTTRUE.TabIndex = 3
        '
        'wInfo
        '
        Me.wInfo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.wInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wInfo.Location = New System.Drawing.Point(161, 137)
        Me.wInfo.Name = "wInfo"
        Me.wInfo.Size = New System.Drawing.Size(19, 20)
        Me.wInfo.TabIndex = 5
        Me.wInfo.Text = "i"
        Me.wInfo.UseVisualStyleBackColor = True
        '
        'iInfo
        '
        Me.iInfo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.iInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iInfo.Location = New System.Drawing.Point(278, 39)
        Me.iInfo.Name = "iInfo"
        Me.iInfo.Size = New System.Drawing.Size(19, 20)
        Me.iInfo.TabIndex = 1
        Me.iInfo.Text = "i"
        Me.iInfo.UseVisualStyleBackColor = True
        '
        'iID
        '
        Me.iID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iID.Location = New System.Drawing.Point(253, 39)
        Me.iID.Name = "iID"
        Me.iID.Size = New System.Drawing.Size(19, 21)
        Me.iID.TabIndex = 1
        Me.iID.Text = "ID"
        '
        'intCheck
        '
        Me.intCheck.AutoSize = True
        Me.intCheck.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intCheck.Location = New System.Drawing.Point(161, 42)
        Me.intCheck.Name = "intCheck"
        Me.intCheck.Size = New System.Drawing.Size(87, 17)
        Me.intCheck.TabIndex = 1
        Me.intCheck.Text = "Set in a Int ?"
        Me.intCheck.UseVisualStyleBackColor = True
        '
        'incarCheck
        '
        Me.incarCheck.AutoSize = True
        Me.incarCheck.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.incarCheck.Location = New System.Drawing.Point(161, 19)
        Me.incarCheck.Name = "incarCheck"
        Me.incarCheck.Size = New System.Drawing.Size(114, 17)
        Me.incarCheck.TabIndex = 4
        Me.incarCheck.Text = "SetPlayer In a Car"
        Me.incarCheck.UseVisualStyleBackColor = True
        '
        'wID
        '
        Me.wID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wID.Location = New System.Drawing.Point(122, 137)
        Me.wID.Name = "wID"
        Me.wID.Size = New System.Drawing.Size(33, 21)
        Me.wID.TabIndex = 3
        Me.wID.Text = "ID,Ammo"
        '
        'wCheck
        '
        Me.wCheck.AutoSize = True
        Me.wCheck.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wCheck.Location = New System.Drawing.Point(6, 139)
        Me.wCheck.Name = "wCheck"
        Me.wCheck.Size = New System.Drawing.Size(117, 17)
        Me.wCheck.TabIndex = 1
        Me.wCheck.Text = "GivePlayerWeapon"
        Me.wCheck.UseVisualStyleBackColor = True
        '
        'cCheck
        '
        Me.cCheck.AutoSize = True
        Me.cCheck.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cCheck.Location = New System.Drawing.Point(6, 88)
        Me.cCheck.Name = "cCheck"
        Me.cCheck.Size = New System.Drawing.Size(140, 17)
        Me.cCheck.TabIndex = 2
        Me.cCheck.Text = "SetPlayerPos with Car ?"
        Me.cCheck.UseVisualStyleBackColor = True
        '
        'pLocation
        '
        Me.pLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pLocation.Location = New System.Drawing.Point(6, 111)
        Me.pLocation.Name = "pLocation"
        Me.pLocation.Size = New System.Drawing.Size(139, 21)
        Me.pLocation.TabIndex = 1
        Me.pLocation.Text = "x,y,z"
        '
        'pCheck
        '
        Me.pCheck.AutoSize = True
        Me.pCheck.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pCheck.Location = New System.Drawing.Point(6, 65)
        Me.pCheck.Name = "pCheck"
        Me.pCheck.Size = New System.Drawing.Size(89, 17)
        Me.pCheck.TabIndex = 1
        Me.pCheck.Text = "SetPlayerPos"
        Me.pCheck.UseVisualStyleBackColor = True
        '
        'aCheck
        '
        Me.aCheck.AutoSize = True
        Me.aCheck.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aCheck.Location = New System.Drawing.Point(6, 42)
        Me.aCheck.Name = "aCheck"
        Me.aCheck.Size = New System.Drawing.Size(105, 17)
        Me.aCheck.TabIndex = 1
        Me.aCheck.Text = "Admin Command"
        Me.aCheck.UseVisualStyleBackColor = True
        '
        'vCheck
        '
        Me.vCheck.AutoSize = True
        Me.vCheck.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vCheck.Location = New System.Drawing.Point(6, 17)
        Me.vCheck.Name = "vCheck"
        Me.vCheck.Size = New System.Drawing.Size(87, 17)
        Me.vCheck.TabIndex = 0
        Me.vCheck.Text = "Virtual World"
        Me.vCheck.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(324, 495)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Do Job !"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(245, 495)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "About"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CheckS
        '
        Me.CheckS.Enabled = True
        Me.CheckS.Interval = 1
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(12, 191)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(389, 298)
        Me.TextBox1.TabIndex = 3
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(411, 522)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FastPWN CmD"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents incarCheck As System.Windows.Forms.CheckBox
    Friend WithEvents wID As System.Windows.Forms.TextBox
    Friend WithEvents wCheck As System.Windows.Forms.CheckBox
    Friend WithEvents cCheck As System.Windows.Forms.CheckBox
    Friend WithEvents pLocation As System.Windows.Forms.TextBox
    Friend WithEvents pCheck As System.Windows.Forms.CheckBox
    Friend WithEvents aCheck As System.Windows.Forms.CheckBox
    Friend WithEvents vCheck As System.Windows.Forms.CheckBox
    Friend WithEvents wInfo As System.Windows.Forms.Button
    Friend WithEvents iInfo As System.Windows.Forms.Button
    Friend WithEvents iID As System.Windows.Forms.TextBox
    Friend WithEvents intCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents VTTRUE As System.Windows.Forms.ComboBox
    Friend WithEvents carDef As System.Windows.Forms.TextBox
    Friend WithEvents cCMD As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckS As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
End Namespace
