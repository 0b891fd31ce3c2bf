Namespace InputServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IS002_ButtonPresses
    Inherits FSUIPCExampleCode_VB.ctlExample

    'Control overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer = Nothing

    'NOTE: The following procedure is required by the Control Designer
    'It can be modified using the Control Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IS002_ButtonPresses))
        Me.label6 = New System.Windows.Forms.Label()
        Me.chkListenForButtonPresses = New System.Windows.Forms.CheckBox()
        Me.txtCount0 = New System.Windows.Forms.TextBox()
        Me.txtBtn3State = New System.Windows.Forms.TextBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(25, 59)
        Me.label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(619, 286)
        Me.label6.TabIndex = 20
        Me.label6.Text = resources.GetString("label6.Text")
        '
        'chkListenForButtonPresses
        '
        Me.chkListenForButtonPresses.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkListenForButtonPresses.Enabled = False
        Me.chkListenForButtonPresses.Location = New System.Drawing.Point(28, 397)
        Me.chkListenForButtonPresses.Name = "chkListenForButtonPresses"
        Me.chkListenForButtonPresses.Size = New System.Drawing.Size(169, 62)
        Me.chkListenForButtonPresses.TabIndex = 21
        Me.chkListenForButtonPresses.Text = "Listen for Joystick Button Presses"
        Me.chkListenForButtonPresses.UseVisualStyleBackColor = True
        '
        'txtCount0
        '
        Me.txtCount0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCount0.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCount0.ForeColor = System.Drawing.Color.Blue
        Me.txtCount0.Location = New System.Drawing.Point(369, 388)
        Me.txtCount0.Name = "txtCount0"
        Me.txtCount0.ReadOnly = True
        Me.txtCount0.Size = New System.Drawing.Size(100, 31)
        Me.txtCount0.TabIndex = 23
        Me.txtCount0.Text = "0"
        Me.txtCount0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBtn3State
        '
        Me.txtBtn3State.BackColor = System.Drawing.Color.DarkRed
        Me.txtBtn3State.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBtn3State.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBtn3State.ForeColor = System.Drawing.Color.LightGray
        Me.txtBtn3State.Location = New System.Drawing.Point(369, 456)
        Me.txtBtn3State.Name = "txtBtn3State"
        Me.txtBtn3State.ReadOnly = True
        Me.txtBtn3State.Size = New System.Drawing.Size(100, 31)
        Me.txtBtn3State.TabIndex = 23
        Me.txtBtn3State.Text = "OFF"
        Me.txtBtn3State.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(369, 369)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(101, 17)
        Me.label1.TabIndex = 24
        Me.label1.Text = "Pressed Count"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(509, 388)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(135, 29)
        Me.btnReset.TabIndex = 25
        Me.btnReset.Text = "Reset Counter"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(249, 397)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(99, 17)
        Me.label2.TabIndex = 26
        Me.label2.Text = "Joy 1 Button 0"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(249, 465)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(99, 17)
        Me.label3.TabIndex = 26
        Me.label3.Text = "Joy 1 Button 3"
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(366, 436)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(101, 17)
        Me.label4.TabIndex = 27
        Me.label4.Text = "State"
        Me.label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IS002_ButtonPresses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.txtBtn3State)
        Me.Controls.Add(Me.txtCount0)
        Me.Controls.Add(Me.chkListenForButtonPresses)
        Me.Controls.Add(Me.label6)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Name = "IS002_ButtonPresses"
        Me.Size = New System.Drawing.Size(852, 540)
        Me.Controls.SetChildIndex(Me.label6, 0)
        Me.Controls.SetChildIndex(Me.chkListenForButtonPresses, 0)
        Me.Controls.SetChildIndex(Me.txtCount0, 0)
        Me.Controls.SetChildIndex(Me.txtBtn3State, 0)
        Me.Controls.SetChildIndex(Me.label1, 0)
        Me.Controls.SetChildIndex(Me.btnReset, 0)
        Me.Controls.SetChildIndex(Me.label2, 0)
        Me.Controls.SetChildIndex(Me.label3, 0)
        Me.Controls.SetChildIndex(Me.label4, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents chkListenForButtonPresses As System.Windows.Forms.CheckBox
    Private WithEvents txtCount0 As System.Windows.Forms.TextBox
    Private WithEvents txtBtn3State As System.Windows.Forms.TextBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents btnReset As System.Windows.Forms.Button
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
End Class
End Namespace
