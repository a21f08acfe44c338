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
        Me.chkStart = New System.Windows.Forms.CheckBox
        Me.chkTaskbar = New System.Windows.Forms.CheckBox
        Me.chkIcons = New System.Windows.Forms.CheckBox
        Me.btRegister = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'chkStart
        '
        Me.chkStart.AutoSize = True
        Me.chkStart.Location = New System.Drawing.Point(20, 20)
        Me.chkStart.Name = "chkStart"
        Me.chkStart.TabIndex = 0
        Me.chkStart.Text = "Hide Start button"
        Me.chkStart.UseVisualStyleBackColor = True
        '
        'chkTaskbar
        '
        Me.chkTaskbar.AutoSize = True
        Me.chkTaskbar.Location = New System.Drawing.Point(20, 45)
        Me.chkTaskbar.Name = "chkTaskbar"
        Me.chkTaskbar.TabIndex = 1
        Me.chkTaskbar.Text = "Hide taskbar"
        Me.chkTaskbar.UseVisualStyleBackColor = True
        '
        'chkIcons
        '
        Me.chkIcons.AutoSize = True
        Me.chkIcons.Location = New System.Drawing.Point(20, 70)
        Me.chkIcons.Name = "chkIcons"
        Me.chkIcons.TabIndex = 2
        Me.chkIcons.Text = "Hide desktop icons"
        Me.chkIcons.UseVisualStyleBackColor = True
        '
        'btRegister
        '
        Me.btRegister.Location = New System.Drawing.Point(20, 105)
        Me.btRegister.Name = "btRegister"
        Me.btRegister.Size = New System.Drawing.Size(100, 25)
        Me.btRegister.TabIndex = 3
        Me.btRegister.Text = "Register"
        Me.btRegister.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 145)
        Me.Controls.Add(Me.btRegister)
        Me.Controls.Add(Me.chkIcons)
        Me.Controls.Add(Me.chkTaskbar)
        Me.Controls.Add(Me.chkStart)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "deskhelper.example Desktop Helper"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkStart As System.Windows.Forms.CheckBox
    Friend WithEvents chkTaskbar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIcons As System.Windows.Forms.CheckBox
    Friend WithEvents btRegister As System.Windows.Forms.Button
End Class
