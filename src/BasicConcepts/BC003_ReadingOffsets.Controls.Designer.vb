Namespace BasicConcepts
Partial Class BC003_ReadingOffsets
	Inherits FSUIPCExampleCode_VB.ctlExample

#Region " Component Designer generated code "


    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Box7 As System.Windows.Forms.TextBox
    Friend WithEvents testalti As System.Windows.Forms.TextBox
    Private WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents textpush As System.Windows.Forms.TextBox
    Friend WithEvents VolsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VolsTableAdapter As FSUIPCExampleCode_VB.SampleDataSetTableAdapters.VolsTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PASSAGERSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AVIONDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DEPARTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DESTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TEMPSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RESULTATDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PILOTEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MALUSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BONUSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SampleDataSet1 As FSUIPCExampleCode_VB.SampleDataSet
    Friend WithEvents VolsBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents SampleDataSet2 As FSUIPCExampleCode_VB.SampleDataSet
    Friend WithEvents VolsTableAdapter1 As FSUIPCExampleCode_VB.SampleDataSetTableAdapters.VolsTableAdapter
    Friend WithEvents VolsBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents Texttem As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Textweather As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Texturbulence As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents takeoffText As System.Windows.Forms.TextBox
    Private WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Pilot As System.Windows.Forms.ComboBox
    Friend WithEvents textcrash As System.Windows.Forms.TextBox
    Friend WithEvents textapproach As System.Windows.Forms.TextBox
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents RadioPARK As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxtrain As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxspolier As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxpbrake As System.Windows.Forms.TextBox
    Friend WithEvents LabelTot As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

#End Region

End Class
End Namespace
