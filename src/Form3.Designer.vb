<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.REC = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.STP = New System.Windows.Forms.Button()
        Me.FileDIR = New System.Windows.Forms.TextBox()
        Me.FileNUM = New System.Windows.Forms.TextBox()
        Me.FileTYPE = New System.Windows.Forms.TextBox()
        Me.INT10 = New System.Windows.Forms.Button()
        Me.INT50 = New System.Windows.Forms.Button()
        Me.INT100 = New System.Windows.Forms.Button()
        Me.RECscreen = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'REC
        '
        Me.REC.BackColor = System.Drawing.Color.Transparent
        Me.REC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.REC.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REC.ForeColor = System.Drawing.Color.Lime
        Me.REC.Location = New System.Drawing.Point(14, 58)
        Me.REC.Name = "REC"
        Me.REC.Size = New System.Drawing.Size(97, 38)
        Me.REC.TabIndex = 0
        Me.REC.Text = "Record"
        Me.REC.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Image = My.Resources.Resources._20090419RmdH6Jr5
        Me.CheckBox1.Location = New System.Drawing.Point(129, 65)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(47, 32)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'STP
        '
        Me.STP.BackColor = System.Drawing.Color.Transparent
        Me.STP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.STP.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STP.ForeColor = System.Drawing.Color.Red
        Me.STP.Location = New System.Drawing.Point(193, 59)
        Me.STP.Name = "STP"
        Me.STP.Size = New System.Drawing.Size(97, 38)
        Me.STP.TabIndex = 2
        Me.STP.Text = "Stop"
        Me.STP.UseVisualStyleBackColor = False
        '
        'FileDIR
        '
        Me.FileDIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileDIR.ForeColor = System.Drawing.Color.Blue
        Me.FileDIR.Location = New System.Drawing.Point(54, 114)
        Me.FileDIR.Name = "FileDIR"
        Me.FileDIR.Size = New System.Drawing.Size(186, 24)
        Me.FileDIR.TabIndex = 3
        Me.FileDIR.Text = "C:\ThunderFox\"
        '
        'FileNUM
        '
        Me.FileNUM.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileNUM.ForeColor = System.Drawing.Color.Blue
        Me.FileNUM.Location = New System.Drawing.Point(54, 144)
        Me.FileNUM.Name = "FileNUM"
        Me.FileNUM.Size = New System.Drawing.Size(186, 24)
        Me.FileNUM.TabIndex = 4
        Me.FileNUM.Text = "0"
        '
        'FileTYPE
        '
        Me.FileTYPE.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileTYPE.ForeColor = System.Drawing.Color.Blue
        Me.FileTYPE.Location = New System.Drawing.Point(54, 174)
        Me.FileTYPE.Name = "FileTYPE"
        Me.FileTYPE.Size = New System.Drawing.Size(186, 24)
        Me.FileTYPE.TabIndex = 5
        Me.FileTYPE.Text = ".JPEG"
        '
        'INT10
        '
        Me.INT10.BackColor = System.Drawing.Color.Transparent
        Me.INT10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.INT10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INT10.ForeColor = System.Drawing.Color.Yellow
        Me.INT10.Location = New System.Drawing.Point(32, 218)
        Me.INT10.Name = "INT10"
        Me.INT10.Size = New System.Drawing.Size(75, 31)
        Me.INT10.TabIndex = 6
        Me.INT10.Text = "10"
        Me.INT10.UseVisualStyleBackColor = False
        '
        'INT50
        '
        Me.INT50.BackColor = System.Drawing.Color.Transparent
        Me.INT50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.INT50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INT50.ForeColor = System.Drawing.Color.Yellow
        Me.INT50.Location = New System.Drawing.Point(112, 218)
        Me.INT50.Name = "INT50"
        Me.INT50.Size = New System.Drawing.Size(75, 31)
        Me.INT50.TabIndex = 7
        Me.INT50.Text = "50"
        Me.INT50.UseVisualStyleBackColor = False
        '
        'INT100
        '
        Me.INT100.BackColor = System.Drawing.Color.Transparent
        Me.INT100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.INT100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INT100.ForeColor = System.Drawing.Color.Yellow
        Me.INT100.Location = New System.Drawing.Point(193, 218)
        Me.INT100.Name = "INT100"
        Me.INT100.Size = New System.Drawing.Size(75, 31)
        Me.INT100.TabIndex = 8
        Me.INT100.Text = "100"
        Me.INT100.UseVisualStyleBackColor = False
        '
        'RECscreen
        '
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(52, 255)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 51)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Frame Rate"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Aqua
        Me.Label1.Location = New System.Drawing.Point(69, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "01 FPS"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(32, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 31)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(193, 15)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 31)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Hide"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.blue_thunder_lightning_sky
        Me.ClientSize = New System.Drawing.Size(305, 321)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.INT100)
        Me.Controls.Add(Me.INT50)
        Me.Controls.Add(Me.INT10)
        Me.Controls.Add(Me.FileTYPE)
        Me.Controls.Add(Me.FileNUM)
        Me.Controls.Add(Me.FileDIR)
        Me.Controls.Add(Me.STP)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.REC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ThunderFox: ScreeN Recorder"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents REC As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents STP As System.Windows.Forms.Button
    Friend WithEvents FileDIR As System.Windows.Forms.TextBox
    Friend WithEvents FileNUM As System.Windows.Forms.TextBox
    Friend WithEvents FileTYPE As System.Windows.Forms.TextBox
    Friend WithEvents INT10 As System.Windows.Forms.Button
    Friend WithEvents INT50 As System.Windows.Forms.Button
    Friend WithEvents INT100 As System.Windows.Forms.Button
    Friend WithEvents RECscreen As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
