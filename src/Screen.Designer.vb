<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Screen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Screen))
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdCapture = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.picCapture = New System.Windows.Forms.PictureBox
        Me.cmdHome = New System.Windows.Forms.Button
        Me.chkZoom = New System.Windows.Forms.RadioButton
        Me.chkStretch = New System.Windows.Forms.RadioButton
        Me.lnkKiwi = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdReset = New System.Windows.Forms.Button
        CType(Me.picCapture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(93, 12)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdSave.TabIndex = 1
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdCapture
        '
        Me.cmdCapture.Location = New System.Drawing.Point(12, 12)
        Me.cmdCapture.Name = "cmdCapture"
        Me.cmdCapture.Size = New System.Drawing.Size(75, 23)
        Me.cmdCapture.TabIndex = 2
        Me.cmdCapture.Text = "Capture"
        Me.cmdCapture.UseVisualStyleBackColor = True
        '
        'picCapture
        '
        Me.picCapture.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picCapture.BackColor = System.Drawing.Color.Transparent
        Me.picCapture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCapture.Location = New System.Drawing.Point(12, 41)
        Me.picCapture.Name = "picCapture"
        Me.picCapture.Size = New System.Drawing.Size(528, 282)
        Me.picCapture.TabIndex = 3
        Me.picCapture.TabStop = False
        '
        'cmdHome
        '
        Me.cmdHome.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdHome.Location = New System.Drawing.Point(465, 12)
        Me.cmdHome.Name = "cmdHome"
        Me.cmdHome.Size = New System.Drawing.Size(75, 23)
        Me.cmdHome.TabIndex = 5
        Me.cmdHome.Text = "Home"
        Me.cmdHome.UseVisualStyleBackColor = True
        '
        'chkZoom
        '
        Me.chkZoom.AutoSize = True
        Me.chkZoom.Checked = True
        Me.chkZoom.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.chkZoom.Location = New System.Drawing.Point(174, 14)
        Me.chkZoom.Name = "chkZoom"
        Me.chkZoom.Size = New System.Drawing.Size(52, 17)
        Me.chkZoom.TabIndex = 6
        Me.chkZoom.TabStop = True
        Me.chkZoom.Text = "Zoom"
        Me.chkZoom.UseVisualStyleBackColor = True
        '
        'chkStretch
        '
        Me.chkStretch.AutoSize = True
        Me.chkStretch.ForeColor = System.Drawing.Color.White
        Me.chkStretch.Location = New System.Drawing.Point(232, 14)
        Me.chkStretch.Name = "chkStretch"
        Me.chkStretch.Size = New System.Drawing.Size(59, 17)
        Me.chkStretch.TabIndex = 8
        Me.chkStretch.TabStop = True
        Me.chkStretch.Text = "Stretch"
        Me.chkStretch.UseVisualStyleBackColor = True
        '
        'lnkKiwi
        '
        Me.lnkKiwi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkKiwi.AutoSize = True
        Me.lnkKiwi.Location = New System.Drawing.Point(452, 326)
        Me.lnkKiwi.Name = "lnkKiwi"
        Me.lnkKiwi.Size = New System.Drawing.Size(88, 13)
        Me.lnkKiwi.TabIndex = 9
        Me.lnkKiwi.TabStop = True
        Me.lnkKiwi.Text = "Visit Our Website"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(12, 326)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(235, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Drag window to desired region to capture image."
        '
        'cmdReset
        '
        Me.cmdReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdReset.Location = New System.Drawing.Point(384, 12)
        Me.cmdReset.Name = "cmdReset"
        Me.cmdReset.Size = New System.Drawing.Size(75, 23)
        Me.cmdReset.TabIndex = 11
        Me.cmdReset.Text = "Reset"
        Me.cmdReset.UseVisualStyleBackColor = True
        '
        'Screen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(552, 345)
        Me.Controls.Add(Me.cmdReset)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lnkKiwi)
        Me.Controls.Add(Me.chkStretch)
        Me.Controls.Add(Me.chkZoom)
        Me.Controls.Add(Me.cmdHome)
        Me.Controls.Add(Me.picCapture)
        Me.Controls.Add(Me.cmdCapture)
        Me.Controls.Add(Me.cmdSave)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Screen"
        Me.Opacity = 0.8
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelroNor"
        Me.TransparencyKey = System.Drawing.SystemColors.MenuHighlight
        CType(Me.picCapture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCapture As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents picCapture As System.Windows.Forms.PictureBox
    Friend WithEvents cmdHome As System.Windows.Forms.Button
    Friend WithEvents chkZoom As System.Windows.Forms.RadioButton
    Friend WithEvents chkStretch As System.Windows.Forms.RadioButton
    Friend WithEvents lnkKiwi As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdReset As System.Windows.Forms.Button
End Class
