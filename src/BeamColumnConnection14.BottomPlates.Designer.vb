Partial Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Friend WithEvents t1BottomBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1BottomBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L1BottomBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L3BottomBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L2BottomBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b2BottomBeam1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents t1BottomBeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1BottomBeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L1BottomBeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L3BottomBeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L2BottomBeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b2BottomBeam3NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents t1BottomBeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1BottomBeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L1BottomBeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L3BottomBeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents L2BottomBeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b2BottomBeam4NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Plate0Beam2ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Plate0Beam1ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Plate0Beam3ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Plate0Beam4ToolStripButton As System.Windows.Forms.ToolStripButton
End Class
