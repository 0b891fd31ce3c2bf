Namespace InputServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IS003_MenuItems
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IS003_MenuItems))
        Me.label6 = New System.Windows.Forms.Label()
        Me.chkAddMenuItems = New System.Windows.Forms.CheckBox()
        Me.txtStartTime = New System.Windows.Forms.TextBox()
        Me.txtColour = New System.Windows.Forms.TextBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.txtEndTime = New System.Windows.Forms.TextBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.txtFlightTime = New System.Windows.Forms.TextBox()
        Me.label5 = New System.Windows.Forms.Label()
        Me.timerKeepAlive = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(25, 59)
        Me.label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(619, 229)
        Me.label6.TabIndex = 20
        Me.label6.Text = resources.GetString("label6.Text")
        '
        'chkAddMenuItems
        '
        Me.chkAddMenuItems.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAddMenuItems.Enabled = False
        Me.chkAddMenuItems.Location = New System.Drawing.Point(28, 310)
        Me.chkAddMenuItems.Name = "chkAddMenuItems"
        Me.chkAddMenuItems.Size = New System.Drawing.Size(134, 37)
        Me.chkAddMenuItems.TabIndex = 21
        Me.chkAddMenuItems.Text = "Add Menu Items"
        Me.chkAddMenuItems.UseVisualStyleBackColor = True
        '
        'txtStartTime
        '
        Me.txtStartTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStartTime.ForeColor = System.Drawing.Color.Blue
        Me.txtStartTime.Location = New System.Drawing.Point(28, 395)
        Me.txtStartTime.Name = "txtStartTime"
        Me.txtStartTime.ReadOnly = True
        Me.txtStartTime.Size = New System.Drawing.Size(180, 31)
        Me.txtStartTime.TabIndex = 23
        Me.txtStartTime.Text = "0"
        Me.txtStartTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtColour
        '
        Me.txtColour.BackColor = System.Drawing.SystemColors.Control
        Me.txtColour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColour.ForeColor = System.Drawing.Color.LightGray
        Me.txtColour.Location = New System.Drawing.Point(251, 470)
        Me.txtColour.Name = "txtColour"
        Me.txtColour.ReadOnly = True
        Me.txtColour.Size = New System.Drawing.Size(393, 31)
        Me.txtColour.TabIndex = 23
        Me.txtColour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(28, 368)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(180, 25)
        Me.label1.TabIndex = 24
        Me.label1.Text = "Flight Started:"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(25, 479)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(193, 17)
        Me.label3.TabIndex = 26
        Me.label3.Text = "Colours Menu with Sub Items "
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(268, 450)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(376, 17)
        Me.label4.TabIndex = 27
        Me.label4.Text = "Colour"
        Me.label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtEndTime
        '
        Me.txtEndTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEndTime.ForeColor = System.Drawing.Color.Blue
        Me.txtEndTime.Location = New System.Drawing.Point(251, 395)
        Me.txtEndTime.Name = "txtEndTime"
        Me.txtEndTime.ReadOnly = True
        Me.txtEndTime.Size = New System.Drawing.Size(180, 31)
        Me.txtEndTime.TabIndex = 23
        Me.txtEndTime.Text = "0"
        Me.txtEndTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(251, 368)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(180, 25)
        Me.label2.TabIndex = 24
        Me.label2.Text = "Flight Ended:"
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFlightTime
        '
        Me.txtFlightTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFlightTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlightTime.ForeColor = System.Drawing.Color.Blue
        Me.txtFlightTime.Location = New System.Drawing.Point(464, 395)
        Me.txtFlightTime.Name = "txtFlightTime"
        Me.txtFlightTime.ReadOnly = True
        Me.txtFlightTime.Size = New System.Drawing.Size(180, 31)
        Me.txtFlightTime.TabIndex = 23
        Me.txtFlightTime.Text = "0"
        Me.txtFlightTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(464, 368)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(180, 25)
        Me.label5.TabIndex = 24
        Me.label5.Text = "Flight Time:"
        Me.label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'timerKeepAlive
        '
        Me.timerKeepAlive.Interval = 10000
        '
        'IS003_MenuItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.txtColour)
        Me.Controls.Add(Me.txtFlightTime)
        Me.Controls.Add(Me.txtEndTime)
        Me.Controls.Add(Me.txtStartTime)
        Me.Controls.Add(Me.chkAddMenuItems)
        Me.Controls.Add(Me.label6)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Name = "IS003_MenuItems"
        Me.Size = New System.Drawing.Size(852, 540)
        Me.Controls.SetChildIndex(Me.label6, 0)
        Me.Controls.SetChildIndex(Me.chkAddMenuItems, 0)
        Me.Controls.SetChildIndex(Me.txtStartTime, 0)
        Me.Controls.SetChildIndex(Me.txtEndTime, 0)
        Me.Controls.SetChildIndex(Me.txtFlightTime, 0)
        Me.Controls.SetChildIndex(Me.txtColour, 0)
        Me.Controls.SetChildIndex(Me.label1, 0)
        Me.Controls.SetChildIndex(Me.label2, 0)
        Me.Controls.SetChildIndex(Me.label5, 0)
        Me.Controls.SetChildIndex(Me.label3, 0)
        Me.Controls.SetChildIndex(Me.label4, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents chkAddMenuItems As System.Windows.Forms.CheckBox
    Private WithEvents txtStartTime As System.Windows.Forms.TextBox
    Private WithEvents txtColour As System.Windows.Forms.TextBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents txtEndTime As System.Windows.Forms.TextBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents txtFlightTime As System.Windows.Forms.TextBox
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents timerKeepAlive As System.Windows.Forms.Timer
End Class
End Namespace
