<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.checkHideMe = New System.Windows.Forms.CheckBox
        Me.checkEdit = New System.Windows.Forms.CheckBox
        Me.checkShowCursor = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'checkHideMe
        '
        Me.checkHideMe.AutoSize = True
        Me.checkHideMe.Checked = True
        Me.checkHideMe.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkHideMe.Location = New System.Drawing.Point(12, 12)
        Me.checkHideMe.Name = "checkHideMe"
        Me.checkHideMe.Size = New System.Drawing.Size(134, 17)
        Me.checkHideMe.TabIndex = 1
        Me.checkHideMe.Text = "Ocultar ScreenCapture"
        Me.checkHideMe.UseVisualStyleBackColor = True
        '
        'checkEdit
        '
        Me.checkEdit.AutoSize = True
        Me.checkEdit.Location = New System.Drawing.Point(12, 35)
        Me.checkEdit.Name = "checkEdit"
        Me.checkEdit.Size = New System.Drawing.Size(198, 17)
        Me.checkEdit.TabIndex = 2
        Me.checkEdit.Text = "Editar imagen después de la captura"
        Me.checkEdit.UseVisualStyleBackColor = True
        '
        'checkShowCursor
        '
        Me.checkShowCursor.AutoSize = True
        Me.checkShowCursor.Location = New System.Drawing.Point(12, 59)
        Me.checkShowCursor.Name = "checkShowCursor"
        Me.checkShowCursor.Size = New System.Drawing.Size(158, 17)
        Me.checkShowCursor.TabIndex = 3
        Me.checkShowCursor.Text = "Mostrar cursor en la captura"
        Me.checkShowCursor.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 139)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Desarrollado por Marta Ruiz"
        '
        'Button3
        '
        Me.Button3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(247, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(125, 137)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Capturar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 161)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.checkShowCursor)
        Me.Controls.Add(Me.checkEdit)
        Me.Controls.Add(Me.checkHideMe)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ScreenCapture"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents checkHideMe As System.Windows.Forms.CheckBox
    Friend WithEvents checkEdit As System.Windows.Forms.CheckBox
    Friend WithEvents checkShowCursor As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button

End Class
