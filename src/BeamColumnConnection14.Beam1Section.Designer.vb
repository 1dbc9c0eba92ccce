Partial Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Friend WithEvents tWPlateBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents tFPlateBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents IPBBeam1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AxisToAxisBeam As System.Windows.Forms.Label
    Friend WithEvents DistBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents IPEBeam1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SectinNumberBeam As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents hWPlateBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents bFPlateBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox301 As System.Windows.Forms.GroupBox
    Friend WithEvents tWboxImBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents tWboxIBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents tFboxIBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents hWboxIBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents bFboxIBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Beam1Section23 As System.Windows.Forms.PictureBox
    Friend WithEvents Zoom2NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Zoom13NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Zoom12NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Zoom23NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolStrip200 As ToolStrip
    Friend WithEvents IPBColumnToolStripButton2En As ToolStripButton
    Friend WithEvents ToolStripSeparator28 As ToolStripSeparator
    Friend WithEvents IPE2ColumnToolStripButton2En As ToolStripButton
    Friend WithEvents IPE3ColumnToolStripButton2En As ToolStripButton
    Friend WithEvents ToolStripSeparator29 As ToolStripSeparator
    Friend WithEvents BOXColumnToolStripButton2En As ToolStripButton
    Friend WithEvents IColumnToolStripButton2En As ToolStripButton
    Friend WithEvents PlusIColumnToolStripButton2En As ToolStripButton
    Friend WithEvents Zoom3NumericUpDown As NumericUpDown
    Friend WithEvents GroupBox302 As GroupBox
    Friend WithEvents GapXBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents t1TopBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
End Class
