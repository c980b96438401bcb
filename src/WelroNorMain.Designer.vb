<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WelroNor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelroNor))
        Me.cmdScreen = New System.Windows.Forms.Button()
        Me.cmdCamera = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lnkKiwi = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdRecord = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdScreen
        '
        Me.cmdScreen.Location = New System.Drawing.Point(93, 113)
        Me.cmdScreen.Name = "cmdScreen"
        Me.cmdScreen.Size = New System.Drawing.Size(101, 34)
        Me.cmdScreen.TabIndex = 2
        Me.cmdScreen.Text = "Screen Capture"
        Me.cmdScreen.UseVisualStyleBackColor = True
        '
        'cmdCamera
        '
        Me.cmdCamera.Location = New System.Drawing.Point(93, 73)
        Me.cmdCamera.Name = "cmdCamera"
        Me.cmdCamera.Size = New System.Drawing.Size(101, 34)
        Me.cmdCamera.TabIndex = 1
        Me.cmdCamera.Text = "Camera"
        Me.cmdCamera.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Courier New", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(71, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(166, 27)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "WelroNor"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(53, 50)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'lnkKiwi
        '
        Me.lnkKiwi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkKiwi.AutoSize = True
        Me.lnkKiwi.BackColor = System.Drawing.Color.Transparent
        Me.lnkKiwi.LinkColor = System.Drawing.Color.White
        Me.lnkKiwi.Location = New System.Drawing.Point(214, 245)
        Me.lnkKiwi.Name = "lnkKiwi"
        Me.lnkKiwi.Size = New System.Drawing.Size(71, 13)
        Me.lnkKiwi.TabIndex = 10
        Me.lnkKiwi.TabStop = True
        Me.lnkKiwi.Text = "Fernleaf Apps"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(198, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 14)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "2014"
        '
        'cmdRecord
        '
        Me.cmdRecord.Location = New System.Drawing.Point(93, 153)
        Me.cmdRecord.Name = "cmdRecord"
        Me.cmdRecord.Size = New System.Drawing.Size(101, 34)
        Me.cmdRecord.TabIndex = 12
        Me.cmdRecord.Text = "Screen Recorder"
        Me.cmdRecord.UseVisualStyleBackColor = True
        '
        'WelroNor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.cmdRecord)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lnkKiwi)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdCamera)
        Me.Controls.Add(Me.cmdScreen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "WelroNor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelroNor"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdScreen As System.Windows.Forms.Button
    Friend WithEvents cmdCamera As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lnkKiwi As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdRecord As System.Windows.Forms.Button

End Class
