<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KiwiCamerar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KiwiCamerar))
        Me.cmdSnap = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cmdHome = New System.Windows.Forms.Button()
        Me.cmdReset = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.snapOne = New System.Windows.Forms.PictureBox()
        Me.snapThree = New System.Windows.Forms.PictureBox()
        Me.snapTwo = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdDelay = New System.Windows.Forms.Button()
        Me.cmdOneDelete = New System.Windows.Forms.Button()
        Me.cmdOneSave = New System.Windows.Forms.Button()
        Me.cmdTwoSave = New System.Windows.Forms.Button()
        Me.cmdTwoDelete = New System.Windows.Forms.Button()
        Me.cmdThreeSave = New System.Windows.Forms.Button()
        Me.cmdThreeDelete = New System.Windows.Forms.Button()
        Me.cmdFourSave = New System.Windows.Forms.Button()
        Me.cmdFourDelete = New System.Windows.Forms.Button()
        Me.snapFour = New System.Windows.Forms.PictureBox()
        Me.SnapFive = New System.Windows.Forms.PictureBox()
        Me.SnapSix = New System.Windows.Forms.PictureBox()
        Me.cmdFiveSave = New System.Windows.Forms.Button()
        Me.cmdFiveDelete = New System.Windows.Forms.Button()
        Me.cmdSixSave = New System.Windows.Forms.Button()
        Me.cmdSixDelete = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.snapOne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.snapThree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.snapTwo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.snapFour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SnapFive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SnapSix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdSnap
        '
        Me.cmdSnap.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSnap.BackgroundImage = CType(resources.GetObject("cmdSnap.BackgroundImage"), System.Drawing.Image)
        Me.cmdSnap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdSnap.Location = New System.Drawing.Point(118, 238)
        Me.cmdSnap.Name = "cmdSnap"
        Me.cmdSnap.Size = New System.Drawing.Size(97, 41)
        Me.cmdSnap.TabIndex = 0
        Me.cmdSnap.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(340, 229)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'cmdHome
        '
        Me.cmdHome.BackColor = System.Drawing.Color.CornflowerBlue
        Me.cmdHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdHome.Location = New System.Drawing.Point(2, 4)
        Me.cmdHome.Name = "cmdHome"
        Me.cmdHome.Size = New System.Drawing.Size(75, 23)
        Me.cmdHome.TabIndex = 2
        Me.cmdHome.Text = "Home"
        Me.cmdHome.UseVisualStyleBackColor = False
        '
        'cmdReset
        '
        Me.cmdReset.BackgroundImage = CType(resources.GetObject("cmdReset.BackgroundImage"), System.Drawing.Image)
        Me.cmdReset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdReset.Location = New System.Drawing.Point(300, 249)
        Me.cmdReset.Name = "cmdReset"
        Me.cmdReset.Size = New System.Drawing.Size(43, 29)
        Me.cmdReset.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cmdReset, "Return To Camera")
        Me.cmdReset.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.CornflowerBlue
        Me.cmdSave.Enabled = False
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Location = New System.Drawing.Point(78, 4)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdSave.TabIndex = 5
        Me.cmdSave.Text = "Save Image"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(694, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(34, 31)
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'snapOne
        '
        Me.snapOne.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.snapOne.Location = New System.Drawing.Point(40, 10)
        Me.snapOne.Name = "snapOne"
        Me.snapOne.Size = New System.Drawing.Size(135, 79)
        Me.snapOne.TabIndex = 7
        Me.snapOne.TabStop = False
        Me.ToolTip1.SetToolTip(Me.snapOne, "Click to view")
        '
        'snapThree
        '
        Me.snapThree.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.snapThree.Location = New System.Drawing.Point(40, 180)
        Me.snapThree.Name = "snapThree"
        Me.snapThree.Size = New System.Drawing.Size(135, 79)
        Me.snapThree.TabIndex = 9
        Me.snapThree.TabStop = False
        Me.ToolTip1.SetToolTip(Me.snapThree, "Click to view")
        '
        'snapTwo
        '
        Me.snapTwo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.snapTwo.Location = New System.Drawing.Point(40, 95)
        Me.snapTwo.Name = "snapTwo"
        Me.snapTwo.Size = New System.Drawing.Size(135, 79)
        Me.snapTwo.TabIndex = 8
        Me.snapTwo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.snapTwo, "Click to view")
        '
        'cmdDelay
        '
        Me.cmdDelay.BackgroundImage = CType(resources.GetObject("cmdDelay.BackgroundImage"), System.Drawing.Image)
        Me.cmdDelay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelay.ForeColor = System.Drawing.Color.Red
        Me.cmdDelay.Location = New System.Drawing.Point(3, 249)
        Me.cmdDelay.Name = "cmdDelay"
        Me.cmdDelay.Size = New System.Drawing.Size(43, 30)
        Me.cmdDelay.TabIndex = 11
        Me.cmdDelay.Text = "5"
        Me.cmdDelay.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip1.SetToolTip(Me.cmdDelay, "Click for 5 second delay")
        Me.cmdDelay.UseVisualStyleBackColor = True
        '
        'cmdOneDelete
        '
        Me.cmdOneDelete.BackgroundImage = CType(resources.GetObject("cmdOneDelete.BackgroundImage"), System.Drawing.Image)
        Me.cmdOneDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdOneDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOneDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOneDelete.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.cmdOneDelete.Location = New System.Drawing.Point(9, 38)
        Me.cmdOneDelete.Name = "cmdOneDelete"
        Me.cmdOneDelete.Size = New System.Drawing.Size(24, 22)
        Me.cmdOneDelete.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.cmdOneDelete, "Remove")
        Me.cmdOneDelete.UseVisualStyleBackColor = True
        '
        'cmdOneSave
        '
        Me.cmdOneSave.BackgroundImage = CType(resources.GetObject("cmdOneSave.BackgroundImage"), System.Drawing.Image)
        Me.cmdOneSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdOneSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOneSave.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.cmdOneSave.Location = New System.Drawing.Point(7, 12)
        Me.cmdOneSave.Name = "cmdOneSave"
        Me.cmdOneSave.Size = New System.Drawing.Size(27, 24)
        Me.cmdOneSave.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.cmdOneSave, "Save")
        Me.cmdOneSave.UseVisualStyleBackColor = True
        '
        'cmdTwoSave
        '
        Me.cmdTwoSave.BackgroundImage = CType(resources.GetObject("cmdTwoSave.BackgroundImage"), System.Drawing.Image)
        Me.cmdTwoSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdTwoSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTwoSave.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.cmdTwoSave.Location = New System.Drawing.Point(8, 97)
        Me.cmdTwoSave.Name = "cmdTwoSave"
        Me.cmdTwoSave.Size = New System.Drawing.Size(27, 24)
        Me.cmdTwoSave.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.cmdTwoSave, "Save")
        Me.cmdTwoSave.UseVisualStyleBackColor = True
        '
        'cmdTwoDelete
        '
        Me.cmdTwoDelete.BackgroundImage = CType(resources.GetObject("cmdTwoDelete.BackgroundImage"), System.Drawing.Image)
        Me.cmdTwoDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdTwoDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTwoDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTwoDelete.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.cmdTwoDelete.Location = New System.Drawing.Point(10, 124)
        Me.cmdTwoDelete.Name = "cmdTwoDelete"
        Me.cmdTwoDelete.Size = New System.Drawing.Size(24, 22)
        Me.cmdTwoDelete.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.cmdTwoDelete, "Remove")
        Me.cmdTwoDelete.UseVisualStyleBackColor = True
        '
        'cmdThreeSave
        '
        Me.cmdThreeSave.BackgroundImage = CType(resources.GetObject("cmdThreeSave.BackgroundImage"), System.Drawing.Image)
        Me.cmdThreeSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdThreeSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdThreeSave.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.cmdThreeSave.Location = New System.Drawing.Point(7, 182)
        Me.cmdThreeSave.Name = "cmdThreeSave"
        Me.cmdThreeSave.Size = New System.Drawing.Size(27, 24)
        Me.cmdThreeSave.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.cmdThreeSave, "Save")
        Me.cmdThreeSave.UseVisualStyleBackColor = True
        '
        'cmdThreeDelete
        '
        Me.cmdThreeDelete.BackgroundImage = CType(resources.GetObject("cmdThreeDelete.BackgroundImage"), System.Drawing.Image)
        Me.cmdThreeDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdThreeDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdThreeDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdThreeDelete.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.cmdThreeDelete.Location = New System.Drawing.Point(9, 209)
        Me.cmdThreeDelete.Name = "cmdThreeDelete"
        Me.cmdThreeDelete.Size = New System.Drawing.Size(24, 22)
        Me.cmdThreeDelete.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.cmdThreeDelete, "Remove")
        Me.cmdThreeDelete.UseVisualStyleBackColor = True
        '
        'cmdFourSave
        '
        Me.cmdFourSave.BackgroundImage = CType(resources.GetObject("cmdFourSave.BackgroundImage"), System.Drawing.Image)
        Me.cmdFourSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdFourSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFourSave.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.cmdFourSave.Location = New System.Drawing.Point(185, 12)
        Me.cmdFourSave.Name = "cmdFourSave"
        Me.cmdFourSave.Size = New System.Drawing.Size(27, 24)
        Me.cmdFourSave.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.cmdFourSave, "Save")
        Me.cmdFourSave.UseVisualStyleBackColor = True
        '
        'cmdFourDelete
        '
        Me.cmdFourDelete.BackgroundImage = CType(resources.GetObject("cmdFourDelete.BackgroundImage"), System.Drawing.Image)
        Me.cmdFourDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdFourDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFourDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFourDelete.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.cmdFourDelete.Location = New System.Drawing.Point(187, 39)
        Me.cmdFourDelete.Name = "cmdFourDelete"
        Me.cmdFourDelete.Size = New System.Drawing.Size(24, 22)
        Me.cmdFourDelete.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.cmdFourDelete, "Remove")
        Me.cmdFourDelete.UseVisualStyleBackColor = True
        '
        'snapFour
        '
        Me.snapFour.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.snapFour.Location = New System.Drawing.Point(218, 10)
        Me.snapFour.Name = "snapFour"
        Me.snapFour.Size = New System.Drawing.Size(135, 79)
        Me.snapFour.TabIndex = 17
        Me.snapFour.TabStop = False
        Me.ToolTip1.SetToolTip(Me.snapFour, "Click to view")
        '
        'SnapFive
        '
        Me.SnapFive.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SnapFive.Location = New System.Drawing.Point(218, 95)
        Me.SnapFive.Name = "SnapFive"
        Me.SnapFive.Size = New System.Drawing.Size(135, 79)
        Me.SnapFive.TabIndex = 22
        Me.SnapFive.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SnapFive, "Click to view")
        '
        'SnapSix
        '
        Me.SnapSix.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SnapSix.Location = New System.Drawing.Point(218, 180)
        Me.SnapSix.Name = "SnapSix"
        Me.SnapSix.Size = New System.Drawing.Size(135, 79)
        Me.SnapSix.TabIndex = 25
        Me.SnapSix.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SnapSix, "Click to view")
        '
        'cmdFiveSave
        '
        Me.cmdFiveSave.BackgroundImage = CType(resources.GetObject("cmdFiveSave.BackgroundImage"), System.Drawing.Image)
        Me.cmdFiveSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdFiveSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFiveSave.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.cmdFiveSave.Location = New System.Drawing.Point(185, 97)
        Me.cmdFiveSave.Name = "cmdFiveSave"
        Me.cmdFiveSave.Size = New System.Drawing.Size(27, 24)
        Me.cmdFiveSave.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.cmdFiveSave, "Save")
        Me.cmdFiveSave.UseVisualStyleBackColor = True
        '
        'cmdFiveDelete
        '
        Me.cmdFiveDelete.BackgroundImage = CType(resources.GetObject("cmdFiveDelete.BackgroundImage"), System.Drawing.Image)
        Me.cmdFiveDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdFiveDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFiveDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFiveDelete.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.cmdFiveDelete.Location = New System.Drawing.Point(187, 124)
        Me.cmdFiveDelete.Name = "cmdFiveDelete"
        Me.cmdFiveDelete.Size = New System.Drawing.Size(24, 22)
        Me.cmdFiveDelete.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.cmdFiveDelete, "Remove")
        Me.cmdFiveDelete.UseVisualStyleBackColor = True
        '
        'cmdSixSave
        '
        Me.cmdSixSave.BackgroundImage = CType(resources.GetObject("cmdSixSave.BackgroundImage"), System.Drawing.Image)
        Me.cmdSixSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSixSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSixSave.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.cmdSixSave.Location = New System.Drawing.Point(187, 182)
        Me.cmdSixSave.Name = "cmdSixSave"
        Me.cmdSixSave.Size = New System.Drawing.Size(27, 24)
        Me.cmdSixSave.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.cmdSixSave, "Save")
        Me.cmdSixSave.UseVisualStyleBackColor = True
        '
        'cmdSixDelete
        '
        Me.cmdSixDelete.BackgroundImage = CType(resources.GetObject("cmdSixDelete.BackgroundImage"), System.Drawing.Image)
        Me.cmdSixDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSixDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSixDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSixDelete.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.cmdSixDelete.Location = New System.Drawing.Point(189, 209)
        Me.cmdSixDelete.Name = "cmdSixDelete"
        Me.cmdSixDelete.Size = New System.Drawing.Size(24, 22)
        Me.cmdSixDelete.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.cmdSixDelete, "Remove")
        Me.cmdSixDelete.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.cmdDelay)
        Me.Panel2.Controls.Add(Me.cmdSnap)
        Me.Panel2.Controls.Add(Me.cmdReset)
        Me.Panel2.Location = New System.Drawing.Point(12, 37)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(351, 287)
        Me.Panel2.TabIndex = 12
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.cmdSixSave)
        Me.Panel3.Controls.Add(Me.cmdSixDelete)
        Me.Panel3.Controls.Add(Me.cmdFiveSave)
        Me.Panel3.Controls.Add(Me.cmdFiveDelete)
        Me.Panel3.Controls.Add(Me.SnapSix)
        Me.Panel3.Controls.Add(Me.SnapFive)
        Me.Panel3.Controls.Add(Me.snapOne)
        Me.Panel3.Controls.Add(Me.cmdOneDelete)
        Me.Panel3.Controls.Add(Me.cmdOneSave)
        Me.Panel3.Controls.Add(Me.snapTwo)
        Me.Panel3.Controls.Add(Me.cmdFourSave)
        Me.Panel3.Controls.Add(Me.cmdTwoDelete)
        Me.Panel3.Controls.Add(Me.cmdFourDelete)
        Me.Panel3.Controls.Add(Me.cmdTwoSave)
        Me.Panel3.Controls.Add(Me.snapThree)
        Me.Panel3.Controls.Add(Me.cmdThreeDelete)
        Me.Panel3.Controls.Add(Me.snapFour)
        Me.Panel3.Controls.Add(Me.cmdThreeSave)
        Me.Panel3.Location = New System.Drawing.Point(369, 37)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(361, 287)
        Me.Panel3.TabIndex = 26
        '
        'KiwiCamerar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(743, 338)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.cmdHome)
        Me.Controls.Add(Me.cmdSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "KiwiCamerar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KiwiCamera"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.snapOne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.snapThree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.snapTwo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.snapFour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SnapFive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SnapSix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdSnap As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents cmdHome As System.Windows.Forms.Button
    Friend WithEvents cmdReset As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents snapOne As System.Windows.Forms.PictureBox
    Friend WithEvents snapThree As System.Windows.Forms.PictureBox
    Friend WithEvents snapTwo As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdDelay As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents cmdOneDelete As System.Windows.Forms.Button
    Friend WithEvents cmdOneSave As System.Windows.Forms.Button
    Friend WithEvents cmdThreeSave As System.Windows.Forms.Button
    Friend WithEvents cmdThreeDelete As System.Windows.Forms.Button
    Friend WithEvents cmdTwoSave As System.Windows.Forms.Button
    Friend WithEvents cmdTwoDelete As System.Windows.Forms.Button
    Friend WithEvents cmdFourSave As System.Windows.Forms.Button
    Friend WithEvents cmdFourDelete As System.Windows.Forms.Button
    Friend WithEvents snapFour As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents SnapSix As System.Windows.Forms.PictureBox
    Friend WithEvents SnapFive As System.Windows.Forms.PictureBox
    Friend WithEvents cmdSixSave As System.Windows.Forms.Button
    Friend WithEvents cmdSixDelete As System.Windows.Forms.Button
    Friend WithEvents cmdFiveSave As System.Windows.Forms.Button
    Friend WithEvents cmdFiveDelete As System.Windows.Forms.Button

End Class
