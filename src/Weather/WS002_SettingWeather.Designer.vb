Namespace Weather
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WS002_SettingWeather
    Inherits ctlExample

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WS002_SettingWeather))
        Me.label6 = New System.Windows.Forms.Label()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnClearFog = New System.Windows.Forms.Button()
        Me.btnStopRain = New System.Windows.Forms.Button()
        Me.label7 = New System.Windows.Forms.Label()
        Me.txtICAO = New System.Windows.Forms.TextBox()
        Me.btnAddFog = New System.Windows.Forms.Button()
        Me.btnAddRain = New System.Windows.Forms.Button()
        Me.btnClearWeather = New System.Windows.Forms.Button()
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(25, 59)
        Me.label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(809, 225)
        Me.label6.TabIndex = 20
        Me.label6.Text = resources.GetString("label6.Text")
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.btnClearFog)
        Me.groupBox1.Controls.Add(Me.btnStopRain)
        Me.groupBox1.Controls.Add(Me.label7)
        Me.groupBox1.Controls.Add(Me.txtICAO)
        Me.groupBox1.Controls.Add(Me.btnAddFog)
        Me.groupBox1.Controls.Add(Me.btnAddRain)
        Me.groupBox1.Controls.Add(Me.btnClearWeather)
        Me.groupBox1.Enabled = False
        Me.groupBox1.Location = New System.Drawing.Point(28, 307)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(790, 240)
        Me.groupBox1.TabIndex = 22
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Set Weather"
        '
        'btnClearFog
        '
        Me.btnClearFog.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClearFog.Location = New System.Drawing.Point(521, 182)
        Me.btnClearFog.Name = "btnClearFog"
        Me.btnClearFog.Size = New System.Drawing.Size(175, 34)
        Me.btnClearFog.TabIndex = 3
        Me.btnClearFog.Text = "Clear Fog"
        Me.btnClearFog.UseVisualStyleBackColor = False
        AddHandler Me.btnClearFog.Click, AddressOf Me.btnClearFog_Click
        '
        'btnStopRain
        '
        Me.btnStopRain.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnStopRain.Location = New System.Drawing.Point(521, 103)
        Me.btnStopRain.Name = "btnStopRain"
        Me.btnStopRain.Size = New System.Drawing.Size(175, 34)
        Me.btnStopRain.TabIndex = 3
        Me.btnStopRain.Text = "Stop Rain at Airport"
        Me.btnStopRain.UseVisualStyleBackColor = False
        AddHandler Me.btnStopRain.Click, AddressOf Me.btnStopRain_Click
        '
        'label7
        '
        Me.label7.Location = New System.Drawing.Point(305, 103)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(175, 34)
        Me.label7.TabIndex = 2
        Me.label7.Text = "Aiport must be in range (approx. 100NM)"
        '
        'txtICAO
        '
        Me.txtICAO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtICAO.Location = New System.Drawing.Point(190, 108)
        Me.txtICAO.Name = "txtICAO"
        Me.txtICAO.Size = New System.Drawing.Size(100, 26)
        Me.txtICAO.TabIndex = 1
        Me.txtICAO.Text = "EGLL"
        Me.txtICAO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnAddFog
        '
        Me.btnAddFog.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAddFog.Location = New System.Drawing.Point(33, 182)
        Me.btnAddFog.Name = "btnAddFog"
        Me.btnAddFog.Size = New System.Drawing.Size(361, 34)
        Me.btnAddFog.TabIndex = 0
        Me.btnAddFog.Text = "Add Fog using Global Weather"
        Me.btnAddFog.UseVisualStyleBackColor = False
        AddHandler Me.btnAddFog.Click, AddressOf Me.btnAddFog_Click
        '
        'btnAddRain
        '
        Me.btnAddRain.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAddRain.Location = New System.Drawing.Point(33, 103)
        Me.btnAddRain.Name = "btnAddRain"
        Me.btnAddRain.Size = New System.Drawing.Size(140, 34)
        Me.btnAddRain.TabIndex = 0
        Me.btnAddRain.Text = "Add Rain at Airport"
        Me.btnAddRain.UseVisualStyleBackColor = False
        AddHandler Me.btnAddRain.Click, AddressOf Me.btnAddRain_Click
        '
        'btnClearWeather
        '
        Me.btnClearWeather.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClearWeather.Location = New System.Drawing.Point(33, 34)
        Me.btnClearWeather.Name = "btnClearWeather"
        Me.btnClearWeather.Size = New System.Drawing.Size(140, 34)
        Me.btnClearWeather.TabIndex = 0
        Me.btnClearWeather.Text = "Clear Weather"
        Me.btnClearWeather.UseVisualStyleBackColor = False
        AddHandler Me.btnClearWeather.Click, AddressOf Me.btnClearWeather_Click
        '
        'WS002_SettingWeather
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.label6)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Name = "WS002_SettingWeather"
        Me.Size = New System.Drawing.Size(852, 601)
        Me.Controls.SetChildIndex(Me.label6, 0)
        Me.Controls.SetChildIndex(Me.groupBox1, 0)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private label6 As System.Windows.Forms.Label
    Private groupBox1 As System.Windows.Forms.GroupBox
    Private label7 As System.Windows.Forms.Label
    Private txtICAO As System.Windows.Forms.TextBox
    Private btnAddRain As System.Windows.Forms.Button
    Private btnClearWeather As System.Windows.Forms.Button
    Private btnClearFog As System.Windows.Forms.Button
    Private btnStopRain As System.Windows.Forms.Button
    Private btnAddFog As System.Windows.Forms.Button
End Class
End Namespace
