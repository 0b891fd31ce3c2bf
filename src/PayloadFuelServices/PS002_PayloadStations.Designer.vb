Namespace PayloadFuelServices
Partial Class PS002_PayloadStations
    Inherits FSUIPCExampleCode_VB.ctlExample

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer = Nothing

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PS002_PayloadStations))
        Me.label12 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.cbxMassUnits = New System.Windows.Forms.ComboBox()
        Me.label6 = New System.Windows.Forms.Label()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.lvPayloadStations = New System.Windows.Forms.ListView()
        Me.colStation = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colWeight = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnWritePayloadStations = New System.Windows.Forms.Button()
        Me.btnReadPayloadStations = New System.Windows.Forms.Button()
        Me.grpEditBox = New System.Windows.Forms.GroupBox()
        Me.btnSetNewWeight = New System.Windows.Forms.Button()
        Me.label3 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.nudWeight = New System.Windows.Forms.NumericUpDown()
        Me.label1 = New System.Windows.Forms.Label()
        Me.groupBox1.SuspendLayout()
        Me.grpEditBox.SuspendLayout()
        CType(Me.nudWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(16, 53)
        Me.label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(806, 166)
        Me.label12.TabIndex = 27
        Me.label12.Text = resources.GetString("label12.Text")
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(20, 256)
        Me.label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(52, 17)
        Me.label2.TabIndex = 32
        Me.label2.Text = "Weight"
        '
        'cbxMassUnits
        '
        Me.cbxMassUnits.FormattingEnabled = True
        Me.cbxMassUnits.Items.AddRange(New Object() {"kilograms", "pounds (lbs)", "newtons", "slugs"})
        Me.cbxMassUnits.Location = New System.Drawing.Point(266, 43)
        Me.cbxMassUnits.Name = "cbxMassUnits"
        Me.cbxMassUnits.Size = New System.Drawing.Size(100, 24)
        Me.cbxMassUnits.TabIndex = 45
        Me.cbxMassUnits.Text = "kilograms"
        AddHandler Me.cbxMassUnits.SelectedIndexChanged, AddressOf Me.cbxMassUnits_SelectedIndexChanged
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(211, 46)
        Me.label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(48, 17)
        Me.label6.TabIndex = 28
        Me.label6.Text = "Units: "
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.lvPayloadStations)
        Me.groupBox1.Controls.Add(Me.btnWritePayloadStations)
        Me.groupBox1.Controls.Add(Me.btnReadPayloadStations)
        Me.groupBox1.Controls.Add(Me.cbxMassUnits)
        Me.groupBox1.Controls.Add(Me.label6)
        Me.groupBox1.Enabled = False
        Me.groupBox1.Location = New System.Drawing.Point(19, 237)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(382, 380)
        Me.groupBox1.TabIndex = 46
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Payload Stations"
        '
        'lvPayloadStations
        '
        Me.lvPayloadStations.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvPayloadStations.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvPayloadStations.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colStation, Me.colWeight})
        Me.lvPayloadStations.FullRowSelect = True
        Me.lvPayloadStations.GridLines = True
        Me.lvPayloadStations.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvPayloadStations.HideSelection = False
        Me.lvPayloadStations.Location = New System.Drawing.Point(19, 96)
        Me.lvPayloadStations.MultiSelect = False
        Me.lvPayloadStations.Name = "lvPayloadStations"
        Me.lvPayloadStations.Size = New System.Drawing.Size(347, 212)
        Me.lvPayloadStations.TabIndex = 46
        Me.lvPayloadStations.UseCompatibleStateImageBehavior = False
        Me.lvPayloadStations.View = System.Windows.Forms.View.Details
        AddHandler Me.lvPayloadStations.SelectedIndexChanged, AddressOf Me.lvPayloadStations_SelectedIndexChanged
        '
        'colStation
        '
        Me.colStation.Text = "Station"
        Me.colStation.Width = 200
        '
        'colWeight
        '
        Me.colWeight.Text = "Weight"
        Me.colWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colWeight.Width = 120
        '
        'btnWritePayloadStations
        '
        Me.btnWritePayloadStations.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnWritePayloadStations.Enabled = False
        Me.btnWritePayloadStations.Location = New System.Drawing.Point(19, 329)
        Me.btnWritePayloadStations.Name = "btnWritePayloadStations"
        Me.btnWritePayloadStations.Size = New System.Drawing.Size(169, 36)
        Me.btnWritePayloadStations.TabIndex = 0
        Me.btnWritePayloadStations.Text = "Write Payload Stations"
        Me.btnWritePayloadStations.UseVisualStyleBackColor = False
        AddHandler Me.btnWritePayloadStations.Click, AddressOf Me.btnWritePayloadStations_Click
        '
        'btnReadPayloadStations
        '
        Me.btnReadPayloadStations.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnReadPayloadStations.Location = New System.Drawing.Point(19, 36)
        Me.btnReadPayloadStations.Name = "btnReadPayloadStations"
        Me.btnReadPayloadStations.Size = New System.Drawing.Size(169, 36)
        Me.btnReadPayloadStations.TabIndex = 0
        Me.btnReadPayloadStations.Text = "Read Payload Stations"
        Me.btnReadPayloadStations.UseVisualStyleBackColor = False
        AddHandler Me.btnReadPayloadStations.Click, AddressOf Me.btnReadPayloadStations_Click
        '
        'grpEditBox
        '
        Me.grpEditBox.Controls.Add(Me.btnSetNewWeight)
        Me.grpEditBox.Controls.Add(Me.label3)
        Me.grpEditBox.Controls.Add(Me.txtName)
        Me.grpEditBox.Controls.Add(Me.nudWeight)
        Me.grpEditBox.Controls.Add(Me.label1)
        Me.grpEditBox.Controls.Add(Me.label2)
        Me.grpEditBox.Enabled = False
        Me.grpEditBox.Location = New System.Drawing.Point(419, 237)
        Me.grpEditBox.Name = "grpEditBox"
        Me.grpEditBox.Size = New System.Drawing.Size(409, 380)
        Me.grpEditBox.TabIndex = 47
        Me.grpEditBox.TabStop = False
        Me.grpEditBox.Text = "Edit Payload Station"
        '
        'btnSetNewWeight
        '
        Me.btnSetNewWeight.Location = New System.Drawing.Point(139, 294)
        Me.btnSetNewWeight.Name = "btnSetNewWeight"
        Me.btnSetNewWeight.Size = New System.Drawing.Size(107, 35)
        Me.btnSetNewWeight.TabIndex = 51
        Me.btnSetNewWeight.Text = "Set Weight"
        Me.btnSetNewWeight.UseVisualStyleBackColor = True
        AddHandler Me.btnSetNewWeight.Click, AddressOf Me.btnSetNewWeight_Click
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(20, 46)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(380, 128)
        Me.label3.TabIndex = 50
        Me.label3.Text = resources.GetString("label3.Text")
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(139, 220)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(264, 23)
        Me.txtName.TabIndex = 49
        '
        'nudWeight
        '
        Me.nudWeight.DecimalPlaces = 2
        Me.nudWeight.Location = New System.Drawing.Point(139, 254)
        Me.nudWeight.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nudWeight.Name = "nudWeight"
        Me.nudWeight.Size = New System.Drawing.Size(107, 23)
        Me.nudWeight.TabIndex = 48
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(20, 223)
        Me.label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(107, 17)
        Me.label1.TabIndex = 32
        Me.label1.Text = "Payload Station"
        '
        'PS002_PayloadStations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.grpEditBox)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.label12)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Name = "PS002_PayloadStations"
        Me.Size = New System.Drawing.Size(852, 632)
        Me.Controls.SetChildIndex(Me.label12, 0)
        Me.Controls.SetChildIndex(Me.groupBox1, 0)
        Me.Controls.SetChildIndex(Me.grpEditBox, 0)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.grpEditBox.ResumeLayout(False)
        Me.grpEditBox.PerformLayout()
        CType(Me.nudWeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private label12 As System.Windows.Forms.Label
    Private label2 As System.Windows.Forms.Label
    Private cbxMassUnits As System.Windows.Forms.ComboBox
    Private label6 As System.Windows.Forms.Label
    Private groupBox1 As System.Windows.Forms.GroupBox
    Private lvPayloadStations As System.Windows.Forms.ListView
    Private colStation As System.Windows.Forms.ColumnHeader
    Private colWeight As System.Windows.Forms.ColumnHeader
    Private btnWritePayloadStations As System.Windows.Forms.Button
    Private btnReadPayloadStations As System.Windows.Forms.Button
    Private grpEditBox As System.Windows.Forms.GroupBox
    Private txtName As System.Windows.Forms.TextBox
    Private nudWeight As System.Windows.Forms.NumericUpDown
    Private label1 As System.Windows.Forms.Label
    Private label3 As System.Windows.Forms.Label
    Private btnSetNewWeight As System.Windows.Forms.Button
End Class
End Namespace
