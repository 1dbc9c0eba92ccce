Partial Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Friend WithEvents t1SCBeam4RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents t1SCBeam4LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents bSCBeam4LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents h1SCBeam4RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCBeam4RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents bSCBeam4RightNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents h1SCBeam4LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents b1SCBeam4LeftNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Option2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Plate6Beam4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Plate6Beam3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Plate6Beam2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Plate6Beam1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AngleWebBeam4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AngleWebBeam3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AngleWebBeam2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents AngleWebBeam1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Plate4Beam4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Plate4Beam3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Plate4Beam2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Plate4Beam1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AngleTopLeftBeam4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AngleBottomLeftBeam4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Plate5Beam4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Plate3Beam4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Plate2Beam4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Plate0Beam4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Plate1Beam4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AngleTopRightBeam3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AngleBottomRightBeam3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Plate5Beam3CheckBox As System.Windows.Forms.CheckBox

End Class
