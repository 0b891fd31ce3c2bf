<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tvExamples = New System.Windows.Forms.TreeView()
        Me.pnlExample = New System.Windows.Forms.Panel()
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.btnDisconnect = New System.Windows.Forms.Button()
        Me.lblConnectionStatus = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.lstReferencePages = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'tvExamples
        '
        Me.tvExamples.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tvExamples.HideSelection = False
        Me.tvExamples.Location = New System.Drawing.Point(12, 60)
        Me.tvExamples.Name = "tvExamples"
        Me.tvExamples.Size = New System.Drawing.Size(260, 440)
        Me.tvExamples.TabIndex = 0
        '
        'pnlExample
        '
        Me.pnlExample.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlExample.AutoScroll = True
        Me.pnlExample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlExample.Location = New System.Drawing.Point(284, 12)
        Me.pnlExample.Name = "pnlExample"
        Me.pnlExample.Size = New System.Drawing.Size(880, 650)
        Me.pnlExample.TabIndex = 1
        '
        'btnConnect
        '
        Me.btnConnect.Location = New System.Drawing.Point(12, 12)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(125, 30)
        Me.btnConnect.TabIndex = 2
        Me.btnConnect.Text = "Connect"
        Me.btnConnect.UseVisualStyleBackColor = True
        '
        'btnDisconnect
        '
        Me.btnDisconnect.Enabled = False
        Me.btnDisconnect.Location = New System.Drawing.Point(147, 12)
        Me.btnDisconnect.Name = "btnDisconnect"
        Me.btnDisconnect.Size = New System.Drawing.Size(125, 30)
        Me.btnDisconnect.TabIndex = 3
        Me.btnDisconnect.Text = "Disconnect"
        Me.btnDisconnect.UseVisualStyleBackColor = True
        '
        'lblConnectionStatus
        '
        Me.lblConnectionStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblConnectionStatus.ForeColor = System.Drawing.Color.Red
        Me.lblConnectionStatus.Location = New System.Drawing.Point(12, 630)
        Me.lblConnectionStatus.Name = "lblConnectionStatus"
        Me.lblConnectionStatus.Size = New System.Drawing.Size(260, 40)
        Me.lblConnectionStatus.TabIndex = 4
        Me.lblConnectionStatus.Text = "Disconnected"
        '
        'label1
        '
        Me.label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(12, 508)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(110, 13)
        Me.label1.TabIndex = 5
        Me.label1.Text = "Reference pages"
        '
        'lstReferencePages
        '
        Me.lstReferencePages.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstReferencePages.Location = New System.Drawing.Point(12, 526)
        Me.lstReferencePages.Name = "lstReferencePages"
        Me.lstReferencePages.Size = New System.Drawing.Size(260, 95)
        Me.lstReferencePages.TabIndex = 6
        '
        'frmMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1176, 674)
        Me.Controls.Add(Me.lstReferencePages)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.lblConnectionStatus)
        Me.Controls.Add(Me.btnDisconnect)
        Me.Controls.Add(Me.btnConnect)
        Me.Controls.Add(Me.pnlExample)
        Me.Controls.Add(Me.tvExamples)
        Me.Name = "frmMain"
        Me.Text = "FSUIPC Example Code"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents tvExamples As System.Windows.Forms.TreeView
    Private pnlExample As System.Windows.Forms.Panel
    Private WithEvents btnConnect As System.Windows.Forms.Button
    Private WithEvents btnDisconnect As System.Windows.Forms.Button
    Private lblConnectionStatus As System.Windows.Forms.Label
    Private label1 As System.Windows.Forms.Label
    Private lstReferencePages As System.Windows.Forms.ListBox

End Class
