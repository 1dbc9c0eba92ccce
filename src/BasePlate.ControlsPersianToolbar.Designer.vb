Partial Class BasePlate
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuItemScale4Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale3Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale15Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale6En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale8En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale8Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale6Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xHoleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents yHoleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ColumnTypePlateGirderPlusIToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlusIToolStripButtonEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnTypePlateGirderPlusIToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripButtonFa As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButtonFa As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButtonFa As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintDrawingToolStripButtonFa As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintPreviewToolStripButtonFa1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintCalculationToolStripButtonFa As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintPreviewToolStripButtonFa2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CalcToolStripButtonFa As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpToolStripButtonFa As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ColumnToolStripSplitButtonFa As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents IPBToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IPEToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPE2ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPE3ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BoxToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlusIToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StiffnerToolStripSplitButtonFa As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents MainStiffnerToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondaryStiffnerToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftAndRigthStiffnerToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TopAndBottomStiffnerToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BracingPToolStripSplitButtonFa As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents LeftBracingToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightBracingToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TopBracingToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
End Class
