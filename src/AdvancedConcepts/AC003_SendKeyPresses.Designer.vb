Namespace AdvancedConcepts
Partial Class AC003_SendKeyPresses
    Inherits ctlExample

    'UserControl overrides dispose to clean up the component list.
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
        Me.label12 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.btnSendP = New System.Windows.Forms.Button()
        Me.btnSendShiftZ = New System.Windows.Forms.Button()
        Me.btnSendCtrlShiftF1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(16, 67)
        Me.label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(708, 50)
        Me.label12.TabIndex = 27
        Me.label12.Text = "There is a helper method for sending key presses to the FlightSim via FSUIPC. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can sen" & _
    "d any key and specify any combination of modifier keys (e.g. Shift, Ctrl)."
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(16, 130)
        Me.label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(708, 50)
        Me.label1.TabIndex = 28
        Me.label1.Text = "For this to work the FlightSim window will be given focus. You can return focus t" & _
    "o your application by passing a reference to the form."
        '
        'label2
        '
        Me.label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.label2.Location = New System.Drawing.Point(16, 194)
        Me.label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(708, 50)
        Me.label2.TabIndex = 29
        Me.label2.Text = "Sending Key Presses is not recommended. Only do this as a last resort. It's much " & _
    "better to control the FlightSim via offsets or Controls (aka Events). See AC004_S" & _
    "endControls."
        '
        'btnSendP
        '
        Me.btnSendP.Enabled = False
        Me.btnSendP.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnSendP.Location = New System.Drawing.Point(19, 271)
        Me.btnSendP.Name = "btnSendP"
        Me.btnSendP.Size = New System.Drawing.Size(170, 80)
        Me.btnSendP.TabIndex = 30
        Me.btnSendP.Text = "Send 'P' (Usually bound to Pause)"
        Me.btnSendP.UseVisualStyleBackColor = True
        '
        'btnSendShiftZ
        '
        Me.btnSendShiftZ.Enabled = False
        Me.btnSendShiftZ.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnSendShiftZ.Location = New System.Drawing.Point(280, 271)
        Me.btnSendShiftZ.Name = "btnSendShiftZ"
        Me.btnSendShiftZ.Size = New System.Drawing.Size(170, 80)
        Me.btnSendShiftZ.TabIndex = 31
        Me.btnSendShiftZ.Text = "Send 'Shift-Z' (Usually cycles top info bar)"
        Me.btnSendShiftZ.UseVisualStyleBackColor = True
        '
        'btnSendCtrlShiftF1
        '
        Me.btnSendCtrlShiftF1.Enabled = False
        Me.btnSendCtrlShiftF1.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnSendCtrlShiftF1.Location = New System.Drawing.Point(554, 271)
        Me.btnSendCtrlShiftF1.Name = "btnSendCtrlShiftF1"
        Me.btnSendCtrlShiftF1.Size = New System.Drawing.Size(170, 80)
        Me.btnSendCtrlShiftF1.TabIndex = 32
        Me.btnSendCtrlShiftF1.Text = "Send 'Ctrl-Shift-F1' (Usually sets fuel/mixture to cuttoff)"
        Me.btnSendCtrlShiftF1.UseVisualStyleBackColor = True
        '
        'AC003_SendKeyPresses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.btnSendCtrlShiftF1)
        Me.Controls.Add(Me.btnSendShiftZ)
        Me.Controls.Add(Me.btnSendP)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.label12)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Name = "AC003_SendKeyPresses"
        Me.Size = New System.Drawing.Size(852, 481)
        Me.Controls.SetChildIndex(Me.label12, 0)
        Me.Controls.SetChildIndex(Me.label1, 0)
        Me.Controls.SetChildIndex(Me.label2, 0)
        Me.Controls.SetChildIndex(Me.btnSendP, 0)
        Me.Controls.SetChildIndex(Me.btnSendShiftZ, 0)
        Me.Controls.SetChildIndex(Me.btnSendCtrlShiftF1, 0)
        Me.ResumeLayout(False)

    End Sub
    Private label12 As System.Windows.Forms.Label
    Private label1 As System.Windows.Forms.Label
    Private label2 As System.Windows.Forms.Label
    Private WithEvents btnSendP As System.Windows.Forms.Button
    Private WithEvents btnSendShiftZ As System.Windows.Forms.Button
    Private WithEvents btnSendCtrlShiftF1 As System.Windows.Forms.Button

End Class
End Namespace
