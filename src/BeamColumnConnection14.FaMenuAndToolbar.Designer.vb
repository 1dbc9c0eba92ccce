Partial Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrintDrawPreviewToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDrawToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnTypeToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnTypeIPBToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnType2IPEToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnType3IPEToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ColumnTypePlateGirderBoxToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnTypePlateGirderIToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnTypePlateGirderPlusIToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeamTypeToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ScaleDrawingToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale1Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale2Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale3Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale4Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale5Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale6Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale8Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale10Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale15Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale20Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale25Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemGridLineFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignCodeToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AISCToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IRANToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LRFDToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStripFa As System.Windows.Forms.MenuStrip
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

End Class
