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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DGV_VOL = New System.Windows.Forms.DataGridView()
        CType(Me.DGV_VOL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV_VOL
        '
        Me.DGV_VOL.AllowUserToAddRows = False
        Me.DGV_VOL.AllowUserToDeleteRows = False
        Me.DGV_VOL.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGV_VOL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_VOL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV_VOL.Location = New System.Drawing.Point(0, 0)
        Me.DGV_VOL.Name = "DGV_VOL"
        Me.DGV_VOL.ReadOnly = True
        Me.DGV_VOL.Size = New System.Drawing.Size(900, 400)
        Me.DGV_VOL.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 400)
        Me.Controls.Add(Me.DGV_VOL)
        Me.Name = "Form1"
        Me.Text = "Carnet de vol"
        CType(Me.DGV_VOL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGV_VOL As System.Windows.Forms.DataGridView
End Class
