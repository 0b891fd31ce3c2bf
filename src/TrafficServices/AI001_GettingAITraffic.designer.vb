Namespace TrafficServices
Partial Class AI001_GettingAITraffic
	Inherits ctlExample

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AI001_GettingAITraffic))
        Me.label12 = New System.Windows.Forms.Label()
        Me.propertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.lvTraffic = New System.Windows.Forms.ListView()
        Me.colCallsign = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colStatus = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colFrom = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colTo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnGetAITraffic = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(16, 67)
        Me.label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(815, 132)
        Me.label12.TabIndex = 27
        Me.label12.Text = resources.GetString("label12.Text")
        '
        'propertyGrid1
        '
        Me.propertyGrid1.CommandsVisibleIfAvailable = False
        Me.propertyGrid1.HelpVisible = False
        Me.propertyGrid1.Location = New System.Drawing.Point(582, 249)
        Me.propertyGrid1.Name = "propertyGrid1"
        Me.propertyGrid1.Size = New System.Drawing.Size(266, 341)
        Me.propertyGrid1.TabIndex = 29
        Me.propertyGrid1.ToolbarVisible = False
        '
        'lvTraffic
        '
        Me.lvTraffic.BackColor = System.Drawing.Color.Snow
        Me.lvTraffic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvTraffic.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colCallsign, Me.colStatus, Me.colFrom, Me.colTo})
        Me.lvTraffic.ForeColor = System.Drawing.Color.Black
        Me.lvTraffic.FullRowSelect = True
        Me.lvTraffic.GridLines = True
        Me.lvTraffic.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvTraffic.HideSelection = False
        Me.lvTraffic.Location = New System.Drawing.Point(19, 249)
        Me.lvTraffic.MultiSelect = False
        Me.lvTraffic.Name = "lvTraffic"
        Me.lvTraffic.Size = New System.Drawing.Size(557, 341)
        Me.lvTraffic.TabIndex = 30
        Me.lvTraffic.UseCompatibleStateImageBehavior = False
        Me.lvTraffic.View = System.Windows.Forms.View.Details
        AddHandler Me.lvTraffic.SelectedIndexChanged, AddressOf Me.lvTraffic_SelectedIndexChanged
        '
        'colCallsign
        '
        Me.colCallsign.Text = "Callsign"
        Me.colCallsign.Width = 200
        '
        'colStatus
        '
        Me.colStatus.Text = "State"
        Me.colStatus.Width = 150
        '
        'colFrom
        '
        Me.colFrom.Text = "From"
        Me.colFrom.Width = 100
        '
        'colTo
        '
        Me.colTo.Text = "To"
        Me.colTo.Width = 100
        '
        'btnGetAITraffic
        '
        Me.btnGetAITraffic.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGetAITraffic.Enabled = False
        Me.btnGetAITraffic.Location = New System.Drawing.Point(19, 202)
        Me.btnGetAITraffic.Name = "btnGetAITraffic"
        Me.btnGetAITraffic.Size = New System.Drawing.Size(124, 34)
        Me.btnGetAITraffic.TabIndex = 31
        Me.btnGetAITraffic.Text = "Update Traffic"
        Me.btnGetAITraffic.UseVisualStyleBackColor = False
        AddHandler Me.btnGetAITraffic.Click, AddressOf Me.btnGetAITraffic_Click
        '
        'AI001_GettingAITraffic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.btnGetAITraffic)
        Me.Controls.Add(Me.lvTraffic)
        Me.Controls.Add(Me.propertyGrid1)
        Me.Controls.Add(Me.label12)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Name = "AI001_GettingAITraffic"
        Me.Size = New System.Drawing.Size(852, 603)
        Me.Controls.SetChildIndex(Me.label12, 0)
        Me.Controls.SetChildIndex(Me.propertyGrid1, 0)
        Me.Controls.SetChildIndex(Me.lvTraffic, 0)
        Me.Controls.SetChildIndex(Me.btnGetAITraffic, 0)
        Me.ResumeLayout(False)

    End Sub
    Private label12 As System.Windows.Forms.Label
    Private propertyGrid1 As System.Windows.Forms.PropertyGrid
    Private lvTraffic As System.Windows.Forms.ListView
    Private colCallsign As System.Windows.Forms.ColumnHeader
    Private colStatus As System.Windows.Forms.ColumnHeader
    Private colFrom As System.Windows.Forms.ColumnHeader
    Private colTo As System.Windows.Forms.ColumnHeader
    Private btnGetAITraffic As System.Windows.Forms.Button
End Class
End Namespace
