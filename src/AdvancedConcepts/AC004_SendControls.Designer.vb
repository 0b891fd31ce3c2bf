Namespace AdvancedConcepts
Partial Class AC004_SendControls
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AC004_SendControls))
        Me.label12 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.btnPushbackID = New System.Windows.Forms.Button()
        Me.btnPushbackEnum = New System.Windows.Forms.Button()
        Me.btnSetZoomNormal = New System.Windows.Forms.Button()
        Me.btnSetZoomHalf = New System.Windows.Forms.Button()
        Me.btnLogShow = New System.Windows.Forms.Button()
        Me.btnSetZoomDouble = New System.Windows.Forms.Button()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.groupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnLogHide = New System.Windows.Forms.Button()
        Me.groupBox1.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        Me.groupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(16, 44)
        Me.label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(708, 115)
        Me.label12.TabIndex = 27
        Me.label12.Text = resources.GetString("label12.Text")
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(16, 169)
        Me.label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(708, 50)
        Me.label1.TabIndex = 28
        Me.label1.Text = "The SendControlToFS() method can either take a raw control number or you can use " & _
    "one of the convenient Enums. Examples of both ways are provided."
        '
        'btnPushbackID
        '
        Me.btnPushbackID.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnPushbackID.Location = New System.Drawing.Point(15, 31)
        Me.btnPushbackID.Name = "btnPushbackID"
        Me.btnPushbackID.Size = New System.Drawing.Size(240, 50)
        Me.btnPushbackID.TabIndex = 30
        Me.btnPushbackID.Text = "Using ID Number"
        Me.btnPushbackID.UseVisualStyleBackColor = True
        '
        'btnPushbackEnum
        '
        Me.btnPushbackEnum.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnPushbackEnum.Location = New System.Drawing.Point(292, 31)
        Me.btnPushbackEnum.Name = "btnPushbackEnum"
        Me.btnPushbackEnum.Size = New System.Drawing.Size(240, 50)
        Me.btnPushbackEnum.TabIndex = 31
        Me.btnPushbackEnum.Text = "Using Enum"
        Me.btnPushbackEnum.UseVisualStyleBackColor = True
        '
        'btnSetZoomNormal
        '
        Me.btnSetZoomNormal.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnSetZoomNormal.Location = New System.Drawing.Point(237, 38)
        Me.btnSetZoomNormal.Name = "btnSetZoomNormal"
        Me.btnSetZoomNormal.Size = New System.Drawing.Size(75, 50)
        Me.btnSetZoomNormal.TabIndex = 32
        Me.btnSetZoomNormal.Text = "1x" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnSetZoomNormal.UseVisualStyleBackColor = True
        '
        'btnSetZoomHalf
        '
        Me.btnSetZoomHalf.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnSetZoomHalf.Location = New System.Drawing.Point(30, 38)
        Me.btnSetZoomHalf.Name = "btnSetZoomHalf"
        Me.btnSetZoomHalf.Size = New System.Drawing.Size(75, 50)
        Me.btnSetZoomHalf.TabIndex = 33
        Me.btnSetZoomHalf.Text = "0.5x"
        Me.btnSetZoomHalf.UseVisualStyleBackColor = True
        '
        'btnLogShow
        '
        Me.btnLogShow.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnLogShow.Location = New System.Drawing.Point(15, 34)
        Me.btnLogShow.Name = "btnLogShow"
        Me.btnLogShow.Size = New System.Drawing.Size(240, 50)
        Me.btnLogShow.TabIndex = 32
        Me.btnLogShow.Text = "Show"
        Me.btnLogShow.UseVisualStyleBackColor = True
        '
        'btnSetZoomDouble
        '
        Me.btnSetZoomDouble.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnSetZoomDouble.Location = New System.Drawing.Point(457, 38)
        Me.btnSetZoomDouble.Name = "btnSetZoomDouble"
        Me.btnSetZoomDouble.Size = New System.Drawing.Size(75, 50)
        Me.btnSetZoomDouble.TabIndex = 34
        Me.btnSetZoomDouble.Text = "2x"
        Me.btnSetZoomDouble.UseVisualStyleBackColor = True
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.btnSetZoomHalf)
        Me.groupBox1.Controls.Add(Me.btnSetZoomDouble)
        Me.groupBox1.Controls.Add(Me.btnSetZoomNormal)
        Me.groupBox1.Enabled = False
        Me.groupBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.groupBox1.Location = New System.Drawing.Point(19, 376)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(566, 100)
        Me.groupBox1.TabIndex = 35
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Set Zoom (Sends Control with Parameter)"
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.btnPushbackID)
        Me.groupBox2.Controls.Add(Me.btnPushbackEnum)
        Me.groupBox2.Enabled = False
        Me.groupBox2.ForeColor = System.Drawing.Color.DarkBlue
        Me.groupBox2.Location = New System.Drawing.Point(19, 243)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(566, 100)
        Me.groupBox2.TabIndex = 36
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Toggle Pushback (Sends Control with no Parameter)"
        '
        'groupBox3
        '
        Me.groupBox3.Controls.Add(Me.btnLogHide)
        Me.groupBox3.Controls.Add(Me.btnLogShow)
        Me.groupBox3.Enabled = False
        Me.groupBox3.ForeColor = System.Drawing.Color.DarkBlue
        Me.groupBox3.Location = New System.Drawing.Point(19, 506)
        Me.groupBox3.Name = "groupBox3"
        Me.groupBox3.Size = New System.Drawing.Size(566, 100)
        Me.groupBox3.TabIndex = 37
        Me.groupBox3.TabStop = False
        Me.groupBox3.Text = "FSUIPC Log Console (Sends FSUIPC Control using Enum)"
        '
        'btnLogHide
        '
        Me.btnLogHide.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnLogHide.Location = New System.Drawing.Point(292, 34)
        Me.btnLogHide.Name = "btnLogHide"
        Me.btnLogHide.Size = New System.Drawing.Size(240, 50)
        Me.btnLogHide.TabIndex = 33
        Me.btnLogHide.Text = "Hide"
        Me.btnLogHide.UseVisualStyleBackColor = True
        '
        'AC004_SendControls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.groupBox3)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.label12)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Name = "AC004_SendControls"
        Me.Size = New System.Drawing.Size(852, 619)
        Me.Controls.SetChildIndex(Me.label12, 0)
        Me.Controls.SetChildIndex(Me.label1, 0)
        Me.Controls.SetChildIndex(Me.groupBox1, 0)
        Me.Controls.SetChildIndex(Me.groupBox2, 0)
        Me.Controls.SetChildIndex(Me.groupBox3, 0)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private label12 As System.Windows.Forms.Label
    Private label1 As System.Windows.Forms.Label
    Private WithEvents btnPushbackID As System.Windows.Forms.Button
    Private WithEvents btnPushbackEnum As System.Windows.Forms.Button
    Private WithEvents btnSetZoomNormal As System.Windows.Forms.Button
    Private WithEvents btnSetZoomHalf As System.Windows.Forms.Button
    Private WithEvents btnLogShow As System.Windows.Forms.Button
    Private WithEvents btnSetZoomDouble As System.Windows.Forms.Button
    Private groupBox1 As System.Windows.Forms.GroupBox
    Private groupBox2 As System.Windows.Forms.GroupBox
    Private groupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents btnLogHide As System.Windows.Forms.Button


End Class
End Namespace
