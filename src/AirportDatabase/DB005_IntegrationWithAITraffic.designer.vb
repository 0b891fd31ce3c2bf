Namespace AirportDatabase
Partial Class DB005_IntegrationWithAITraffic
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DB005_IntegrationWithAITraffic))
        Me.label6 = New System.Windows.Forms.Label()
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.txtDBLoaded = New System.Windows.Forms.TextBox()
        Me.txtICAO = New System.Windows.Forms.TextBox()
        Me.btnUpdateAITraffic = New System.Windows.Forms.Button()
        Me.DGV_VOL = New System.Windows.Forms.DataGridView()
        Me.label1 = New System.Windows.Forms.Label()
        CType(Me.DGV_VOL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(25, 59)
        Me.label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(806, 108)
        Me.label6.TabIndex = 20
        Me.label6.Text = resources.GetString("label6.Text")
        '
        'btnLoad
        '
        Me.btnLoad.Enabled = False
        Me.btnLoad.Location = New System.Drawing.Point(392, 205)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(123, 31)
        Me.btnLoad.TabIndex = 23
        Me.btnLoad.Text = "Load Database"
        Me.btnLoad.UseVisualStyleBackColor = True
        AddHandler Me.btnLoad.Click, AddressOf Me.btnLoad_Click
        '
        'txtDBLoaded
        '
        Me.txtDBLoaded.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDBLoaded.Location = New System.Drawing.Point(28, 209)
        Me.txtDBLoaded.Name = "txtDBLoaded"
        Me.txtDBLoaded.ReadOnly = True
        Me.txtDBLoaded.Size = New System.Drawing.Size(322, 22)
        Me.txtDBLoaded.TabIndex = 24
        '
        'txtICAO
        '
        Me.txtICAO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtICAO.Location = New System.Drawing.Point(28, 249)
        Me.txtICAO.Name = "txtICAO"
        Me.txtICAO.Size = New System.Drawing.Size(123, 26)
        Me.txtICAO.TabIndex = 26
        Me.txtICAO.Text = "EGLL"
        Me.txtICAO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnUpdateAITraffic
        '
        Me.btnUpdateAITraffic.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUpdateAITraffic.Enabled = False
        Me.btnUpdateAITraffic.Location = New System.Drawing.Point(172, 248)
        Me.btnUpdateAITraffic.Name = "btnUpdateAITraffic"
        Me.btnUpdateAITraffic.Size = New System.Drawing.Size(178, 31)
        Me.btnUpdateAITraffic.TabIndex = 27
        Me.btnUpdateAITraffic.Text = "Update AITraffic"
        Me.btnUpdateAITraffic.UseVisualStyleBackColor = False
        AddHandler Me.btnUpdateAITraffic.Click, AddressOf Me.btnUpdateAITraffic_Click
        '
        'DGV_VOL
        '
        Me.DGV_VOL.AllowUserToAddRows = False
        Me.DGV_VOL.AllowUserToDeleteRows = False
        Me.DGV_VOL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_VOL.Location = New System.Drawing.Point(28, 305)
        Me.DGV_VOL.Name = "DGV_VOL"
        Me.DGV_VOL.ReadOnly = True
        Me.DGV_VOL.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_VOL.Size = New System.Drawing.Size(803, 250)
        Me.DGV_VOL.TabIndex = 31
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(25, 285)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(140, 16)
        Me.label1.TabIndex = 32
        Me.label1.Text = "Outbound AI Traffic"
        '
        'DB005_IntegrationWithAITraffic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.DGV_VOL)
        Me.Controls.Add(Me.btnUpdateAITraffic)
        Me.Controls.Add(Me.txtICAO)
        Me.Controls.Add(Me.txtDBLoaded)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.label6)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Name = "DB005_IntegrationWithAITraffic"
        Me.Size = New System.Drawing.Size(852, 565)
        Me.Controls.SetChildIndex(Me.label6, 0)
        Me.Controls.SetChildIndex(Me.btnLoad, 0)
        Me.Controls.SetChildIndex(Me.txtDBLoaded, 0)
        Me.Controls.SetChildIndex(Me.txtICAO, 0)
        Me.Controls.SetChildIndex(Me.btnUpdateAITraffic, 0)
        Me.Controls.SetChildIndex(Me.DGV_VOL, 0)
        Me.Controls.SetChildIndex(Me.label1, 0)
        CType(Me.DGV_VOL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private label6 As System.Windows.Forms.Label
    Private btnLoad As System.Windows.Forms.Button
    Private txtDBLoaded As System.Windows.Forms.TextBox
    Private txtICAO As System.Windows.Forms.TextBox
    Private btnUpdateAITraffic As System.Windows.Forms.Button
    Private DGV_VOL As System.Windows.Forms.DataGridView
    Private label1 As System.Windows.Forms.Label
End Class
End Namespace
