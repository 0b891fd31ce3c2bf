Namespace BasicConcepts
Partial Class BC004_WritingOffsets
    Inherits ctlExample

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer = Nothing

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    Private Sub InitializeComponent()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.btnSetStandardPressure = New System.Windows.Forms.Button()
        Me.txtAltimeterPressure = New System.Windows.Forms.TextBox()
        Me.chkAvionics = New System.Windows.Forms.CheckBox()
        Me.chkPause = New System.Windows.Forms.CheckBox()
        Me.label6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(26, 168)
        Me.label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(151, 17)
        Me.label1.TabIndex = 10
        Me.label1.Text = "Avionics Master Swtich"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(26, 239)
        Me.label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(75, 17)
        Me.label2.TabIndex = 11
        Me.label2.Text = "Pause Sim"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(26, 317)
        Me.label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(211, 17)
        Me.label3.TabIndex = 12
        Me.label3.Text = "Altimeter Pressure Setting (hPa)"
        '
        'btnSetStandardPressure
        '
        Me.btnSetStandardPressure.Location = New System.Drawing.Point(383, 306)
        Me.btnSetStandardPressure.Name = "btnSetStandardPressure"
        Me.btnSetStandardPressure.Size = New System.Drawing.Size(202, 47)
        Me.btnSetStandardPressure.TabIndex = 13
        Me.btnSetStandardPressure.Text = "Set Standard Pressure (1013.25)"
        Me.btnSetStandardPressure.UseVisualStyleBackColor = True
        AddHandler Me.btnSetStandardPressure.Click, AddressOf Me.btnSetStandardPressure_Click
        '
        'txtAltimeterPressure
        '
        Me.txtAltimeterPressure.Location = New System.Drawing.Point(260, 317)
        Me.txtAltimeterPressure.Name = "txtAltimeterPressure"
        Me.txtAltimeterPressure.ReadOnly = True
        Me.txtAltimeterPressure.Size = New System.Drawing.Size(100, 23)
        Me.txtAltimeterPressure.TabIndex = 14
        '
        'chkAvionics
        '
        Me.chkAvionics.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkAvionics.ForeColor = System.Drawing.Color.Red
        Me.chkAvionics.Location = New System.Drawing.Point(260, 157)
        Me.chkAvionics.Name = "chkAvionics"
        Me.chkAvionics.Size = New System.Drawing.Size(100, 39)
        Me.chkAvionics.TabIndex = 15
        Me.chkAvionics.Text = "ON"
        Me.chkAvionics.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAvionics.UseVisualStyleBackColor = True
        AddHandler Me.chkAvionics.Click, AddressOf Me.chkAvionics_Click
        '
        'chkPause
        '
        Me.chkPause.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPause.ForeColor = System.Drawing.Color.Red
        Me.chkPause.Location = New System.Drawing.Point(260, 228)
        Me.chkPause.Name = "chkPause"
        Me.chkPause.Size = New System.Drawing.Size(100, 39)
        Me.chkPause.TabIndex = 16
        Me.chkPause.Text = "Paused"
        Me.chkPause.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPause.UseVisualStyleBackColor = True
        AddHandler Me.chkPause.Click, AddressOf Me.chkPause_Click
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(26, 79)
        Me.label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(619, 64)
        Me.label6.TabIndex = 21
        Me.label6.Text = "This example shows the basics of writing data to FSUIPC. When you have an Offset " & _
    "declared you can change its value in your code. The next time you call Process()" & _
    " the new value will be sent to FSUIPC."
        '
        'BC004_WritingOffsets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.chkPause)
        Me.Controls.Add(Me.chkAvionics)
        Me.Controls.Add(Me.txtAltimeterPressure)
        Me.Controls.Add(Me.btnSetStandardPressure)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Name = "BC004_WritingOffsets"
        Me.Size = New System.Drawing.Size(852, 422)
        Me.Controls.SetChildIndex(Me.label1, 0)
        Me.Controls.SetChildIndex(Me.label2, 0)
        Me.Controls.SetChildIndex(Me.label3, 0)
        Me.Controls.SetChildIndex(Me.btnSetStandardPressure, 0)
        Me.Controls.SetChildIndex(Me.txtAltimeterPressure, 0)
        Me.Controls.SetChildIndex(Me.chkAvionics, 0)
        Me.Controls.SetChildIndex(Me.chkPause, 0)
        Me.Controls.SetChildIndex(Me.label6, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private label1 As System.Windows.Forms.Label
    Private label2 As System.Windows.Forms.Label
    Private label3 As System.Windows.Forms.Label
    Private btnSetStandardPressure As System.Windows.Forms.Button
    Private txtAltimeterPressure As System.Windows.Forms.TextBox
    Private chkAvionics As System.Windows.Forms.CheckBox
    Private chkPause As System.Windows.Forms.CheckBox
    Private label6 As System.Windows.Forms.Label

End Class
End Namespace
