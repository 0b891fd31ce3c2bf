Namespace Weather
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WS001_ReadingWeather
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WS001_ReadingWeather))
        Me.label1 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.txtPressure = New System.Windows.Forms.TextBox()
        Me.txtVisibility = New System.Windows.Forms.TextBox()
        Me.txtTemperature = New System.Windows.Forms.TextBox()
        Me.txtWind = New System.Windows.Forms.TextBox()
        Me.label6 = New System.Windows.Forms.Label()
        Me.propertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.label7 = New System.Windows.Forms.Label()
        Me.txtICAO = New System.Windows.Forms.TextBox()
        Me.btnGetWeatherAtAirport = New System.Windows.Forms.Button()
        Me.btnGetWeatherAtAircraft = New System.Windows.Forms.Button()
        Me.lstClouds = New System.Windows.Forms.ListBox()
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(32, 259)
        Me.label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(40, 17)
        Me.label1.TabIndex = 10
        Me.label1.Text = "Wind"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(32, 304)
        Me.label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(90, 17)
        Me.label2.TabIndex = 11
        Me.label2.Text = "Temperature"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(32, 350)
        Me.label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(65, 17)
        Me.label3.TabIndex = 12
        Me.label3.Text = "Pressure"
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(32, 395)
        Me.label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(58, 17)
        Me.label4.TabIndex = 13
        Me.label4.Text = "Visibility"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(32, 442)
        Me.label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(51, 17)
        Me.label5.TabIndex = 14
        Me.label5.Text = "Clouds"
        '
        'txtPressure
        '
        Me.txtPressure.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPressure.Location = New System.Drawing.Point(147, 348)
        Me.txtPressure.Name = "txtPressure"
        Me.txtPressure.ReadOnly = True
        Me.txtPressure.Size = New System.Drawing.Size(257, 23)
        Me.txtPressure.TabIndex = 15
        '
        'txtVisibility
        '
        Me.txtVisibility.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVisibility.Location = New System.Drawing.Point(147, 393)
        Me.txtVisibility.Name = "txtVisibility"
        Me.txtVisibility.ReadOnly = True
        Me.txtVisibility.Size = New System.Drawing.Size(257, 23)
        Me.txtVisibility.TabIndex = 17
        '
        'txtTemperature
        '
        Me.txtTemperature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTemperature.Location = New System.Drawing.Point(147, 302)
        Me.txtTemperature.Name = "txtTemperature"
        Me.txtTemperature.ReadOnly = True
        Me.txtTemperature.Size = New System.Drawing.Size(257, 23)
        Me.txtTemperature.TabIndex = 18
        '
        'txtWind
        '
        Me.txtWind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWind.Location = New System.Drawing.Point(147, 257)
        Me.txtWind.Name = "txtWind"
        Me.txtWind.ReadOnly = True
        Me.txtWind.Size = New System.Drawing.Size(257, 23)
        Me.txtWind.TabIndex = 19
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(25, 59)
        Me.label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(809, 93)
        Me.label6.TabIndex = 20
        Me.label6.Text = resources.GetString("label6.Text")
        '
        'propertyGrid1
        '
        Me.propertyGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.propertyGrid1.HelpVisible = False
        Me.propertyGrid1.Location = New System.Drawing.Point(440, 257)
        Me.propertyGrid1.Name = "propertyGrid1"
        Me.propertyGrid1.PropertySort = System.Windows.Forms.PropertySort.Alphabetical
        Me.propertyGrid1.Size = New System.Drawing.Size(378, 330)
        Me.propertyGrid1.TabIndex = 21
        Me.propertyGrid1.ToolbarVisible = False
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.label7)
        Me.groupBox1.Controls.Add(Me.txtICAO)
        Me.groupBox1.Controls.Add(Me.btnGetWeatherAtAirport)
        Me.groupBox1.Controls.Add(Me.btnGetWeatherAtAircraft)
        Me.groupBox1.Enabled = False
        Me.groupBox1.Location = New System.Drawing.Point(28, 156)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(790, 84)
        Me.groupBox1.TabIndex = 22
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Get Current Weather"
        '
        'label7
        '
        Me.label7.Location = New System.Drawing.Point(584, 32)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(175, 34)
        Me.label7.TabIndex = 2
        Me.label7.Text = "Aiport must be in range (approx. 100NM)"
        '
        'txtICAO
        '
        Me.txtICAO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtICAO.Location = New System.Drawing.Point(468, 37)
        Me.txtICAO.Name = "txtICAO"
        Me.txtICAO.Size = New System.Drawing.Size(100, 26)
        Me.txtICAO.TabIndex = 1
        Me.txtICAO.Text = "EGLL"
        Me.txtICAO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnGetWeatherAtAirport
        '
        Me.btnGetWeatherAtAirport.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGetWeatherAtAirport.Location = New System.Drawing.Point(312, 34)
        Me.btnGetWeatherAtAirport.Name = "btnGetWeatherAtAirport"
        Me.btnGetWeatherAtAirport.Size = New System.Drawing.Size(140, 34)
        Me.btnGetWeatherAtAirport.TabIndex = 0
        Me.btnGetWeatherAtAirport.Text = "At Airport"
        Me.btnGetWeatherAtAirport.UseVisualStyleBackColor = False
        AddHandler Me.btnGetWeatherAtAirport.Click, AddressOf Me.btnGetWeatherAtAirport_Click
        '
        'btnGetWeatherAtAircraft
        '
        Me.btnGetWeatherAtAircraft.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGetWeatherAtAircraft.Location = New System.Drawing.Point(33, 34)
        Me.btnGetWeatherAtAircraft.Name = "btnGetWeatherAtAircraft"
        Me.btnGetWeatherAtAircraft.Size = New System.Drawing.Size(140, 34)
        Me.btnGetWeatherAtAircraft.TabIndex = 0
        Me.btnGetWeatherAtAircraft.Text = "At Aircraft"
        Me.btnGetWeatherAtAircraft.UseVisualStyleBackColor = False
        AddHandler Me.btnGetWeatherAtAircraft.Click, AddressOf Me.btnGetWeatherAtAircraft_Click
        '
        'lstClouds
        '
        Me.lstClouds.BackColor = System.Drawing.SystemColors.Control
        Me.lstClouds.FormattingEnabled = True
        Me.lstClouds.ItemHeight = 16
        Me.lstClouds.Location = New System.Drawing.Point(35, 471)
        Me.lstClouds.Name = "lstClouds"
        Me.lstClouds.Size = New System.Drawing.Size(369, 116)
        Me.lstClouds.TabIndex = 23
        '
        'WS001_ReadingWeather
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lstClouds)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.propertyGrid1)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.txtWind)
        Me.Controls.Add(Me.txtTemperature)
        Me.Controls.Add(Me.txtVisibility)
        Me.Controls.Add(Me.txtPressure)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Name = "WS001_ReadingWeather"
        Me.Size = New System.Drawing.Size(852, 601)
        Me.Controls.SetChildIndex(Me.label1, 0)
        Me.Controls.SetChildIndex(Me.label2, 0)
        Me.Controls.SetChildIndex(Me.label3, 0)
        Me.Controls.SetChildIndex(Me.label4, 0)
        Me.Controls.SetChildIndex(Me.label5, 0)
        Me.Controls.SetChildIndex(Me.txtPressure, 0)
        Me.Controls.SetChildIndex(Me.txtVisibility, 0)
        Me.Controls.SetChildIndex(Me.txtTemperature, 0)
        Me.Controls.SetChildIndex(Me.txtWind, 0)
        Me.Controls.SetChildIndex(Me.label6, 0)
        Me.Controls.SetChildIndex(Me.propertyGrid1, 0)
        Me.Controls.SetChildIndex(Me.groupBox1, 0)
        Me.Controls.SetChildIndex(Me.lstClouds, 0)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private label1 As System.Windows.Forms.Label
    Private label2 As System.Windows.Forms.Label
    Private label3 As System.Windows.Forms.Label
    Private label4 As System.Windows.Forms.Label
    Private label5 As System.Windows.Forms.Label
    Private txtPressure As System.Windows.Forms.TextBox
    Private txtVisibility As System.Windows.Forms.TextBox
    Private txtTemperature As System.Windows.Forms.TextBox
    Private txtWind As System.Windows.Forms.TextBox
    Private label6 As System.Windows.Forms.Label
    Private propertyGrid1 As System.Windows.Forms.PropertyGrid
    Private groupBox1 As System.Windows.Forms.GroupBox
    Private label7 As System.Windows.Forms.Label
    Private txtICAO As System.Windows.Forms.TextBox
    Private btnGetWeatherAtAirport As System.Windows.Forms.Button
    Private btnGetWeatherAtAircraft As System.Windows.Forms.Button
    Private lstClouds As System.Windows.Forms.ListBox
End Class
End Namespace
