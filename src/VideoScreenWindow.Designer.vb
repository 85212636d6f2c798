<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VideoScreenWindow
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
        Me.VideoScreen = New System.Windows.Forms.PictureBox()
        CType(Me.VideoScreen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VideoScreen
        '
        Me.VideoScreen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VideoScreen.Location = New System.Drawing.Point(0, 0)
        Me.VideoScreen.Name = "VideoScreen"
        Me.VideoScreen.Size = New System.Drawing.Size(640, 400)
        Me.VideoScreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.VideoScreen.TabIndex = 0
        Me.VideoScreen.TabStop = False
        '
        'VideoScreenWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 400)
        Me.Controls.Add(Me.VideoScreen)
        Me.Name = "VideoScreenWindow"
        Me.Text = "VideoScreenWindow"
        CType(Me.VideoScreen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VideoScreen As System.Windows.Forms.PictureBox
End Class
