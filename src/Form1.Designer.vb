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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.REC = New System.Windows.Forms.Button()
        Me.STP = New System.Windows.Forms.Button()
        Me.INT10 = New System.Windows.Forms.Button()
        Me.INT50 = New System.Windows.Forms.Button()
        Me.INT100 = New System.Windows.Forms.Button()
        Me.INT250 = New System.Windows.Forms.Button()
        Me.INT500 = New System.Windows.Forms.Button()
        Me.INT1000 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.FileDIR = New System.Windows.Forms.TextBox()
        Me.FileNUM = New System.Windows.Forms.TextBox()
        Me.FileType = New System.Windows.Forms.TextBox()
        Me.RECScreen = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'REC
        '
        Me.REC.ForeColor = System.Drawing.Color.Green
        Me.REC.Location = New System.Drawing.Point(35, 30)
        Me.REC.Name = "REC"
        Me.REC.Size = New System.Drawing.Size(75, 23)
        Me.REC.TabIndex = 0
        Me.REC.Text = "Record"
        Me.REC.UseVisualStyleBackColor = True
        '
        'STP
        '
        Me.STP.ForeColor = System.Drawing.Color.Red
        Me.STP.Location = New System.Drawing.Point(251, 30)
        Me.STP.Name = "STP"
        Me.STP.Size = New System.Drawing.Size(75, 23)
        Me.STP.TabIndex = 1
        Me.STP.Text = "Stop"
        Me.STP.UseVisualStyleBackColor = True
        '
        'INT10
        '
        Me.INT10.Location = New System.Drawing.Point(35, 267)
        Me.INT10.Name = "INT10"
        Me.INT10.Size = New System.Drawing.Size(75, 23)
        Me.INT10.TabIndex = 2
        Me.INT10.Text = "10"
        Me.INT10.UseVisualStyleBackColor = True
        '
        'INT50
        '
        Me.INT50.Location = New System.Drawing.Point(144, 267)
        Me.INT50.Name = "INT50"
        Me.INT50.Size = New System.Drawing.Size(75, 23)
        Me.INT50.TabIndex = 3
        Me.INT50.Text = "50"
        Me.INT50.UseVisualStyleBackColor = True
        '
        'INT100
        '
        Me.INT100.Location = New System.Drawing.Point(251, 267)
        Me.INT100.Name = "INT100"
        Me.INT100.Size = New System.Drawing.Size(75, 23)
        Me.INT100.TabIndex = 4
        Me.INT100.Text = "100"
        Me.INT100.UseVisualStyleBackColor = True
        '
        'INT250
        '
        Me.INT250.Location = New System.Drawing.Point(35, 322)
        Me.INT250.Name = "INT250"
        Me.INT250.Size = New System.Drawing.Size(75, 23)
        Me.INT250.TabIndex = 5
        Me.INT250.Text = "250"
        Me.INT250.UseVisualStyleBackColor = True
        '
        'INT500
        '
        Me.INT500.Location = New System.Drawing.Point(144, 322)
        Me.INT500.Name = "INT500"
        Me.INT500.Size = New System.Drawing.Size(75, 23)
        Me.INT500.TabIndex = 6
        Me.INT500.Text = "500"
        Me.INT500.UseVisualStyleBackColor = True
        '
        'INT1000
        '
        Me.INT1000.Location = New System.Drawing.Point(251, 322)
        Me.INT1000.Name = "INT1000"
        Me.INT1000.Size = New System.Drawing.Size(75, 23)
        Me.INT1000.TabIndex = 7
        Me.INT1000.Text = "1000"
        Me.INT1000.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(88, 480)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(200, 23)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "Video On"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(88, 521)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(200, 23)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "Video Off"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(144, 36)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox1.TabIndex = 10
        Me.CheckBox1.Text = "I/O"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'FileDIR
        '
        Me.FileDIR.Location = New System.Drawing.Point(88, 95)
        Me.FileDIR.Name = "FileDIR"
        Me.FileDIR.Size = New System.Drawing.Size(187, 20)
        Me.FileDIR.TabIndex = 11
        '
        'FileNUM
        '
        Me.FileNUM.Location = New System.Drawing.Point(88, 146)
        Me.FileNUM.Name = "FileNUM"
        Me.FileNUM.Size = New System.Drawing.Size(187, 20)
        Me.FileNUM.TabIndex = 12
        '
        'FileType
        '
        Me.FileType.Location = New System.Drawing.Point(88, 207)
        Me.FileType.Name = "FileType"
        Me.FileType.Size = New System.Drawing.Size(187, 20)
        Me.FileType.TabIndex = 13
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(88, 365)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Current Frame Rate"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(75, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(35, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Location"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(32, 153)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 16
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(43, 214)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Format"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(36, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "FileNUM"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 526)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(46, 13)
        Me.LinkLabel1.TabIndex = 18
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Register"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 556)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.FileType)
        Me.Controls.Add(Me.FileNUM)
        Me.Controls.Add(Me.FileDIR)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.INT1000)
        Me.Controls.Add(Me.INT500)
        Me.Controls.Add(Me.INT250)
        Me.Controls.Add(Me.INT100)
        Me.Controls.Add(Me.INT50)
        Me.Controls.Add(Me.INT10)
        Me.Controls.Add(Me.STP)
        Me.Controls.Add(Me.REC)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents REC As System.Windows.Forms.Button
    Friend WithEvents STP As System.Windows.Forms.Button
    Friend WithEvents INT10 As System.Windows.Forms.Button
    Friend WithEvents INT50 As System.Windows.Forms.Button
    Friend WithEvents INT100 As System.Windows.Forms.Button
    Friend WithEvents INT250 As System.Windows.Forms.Button
    Friend WithEvents INT500 As System.Windows.Forms.Button
    Friend WithEvents INT1000 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents FileDIR As System.Windows.Forms.TextBox
    Friend WithEvents FileNUM As System.Windows.Forms.TextBox
    Friend WithEvents FileType As System.Windows.Forms.TextBox
    Friend WithEvents RECScreen As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
