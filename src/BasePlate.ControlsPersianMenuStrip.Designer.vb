Partial Class BasePlate
    Inherits System.Windows.Forms.Form

    Friend WithEvents BottomBracingToolStripButtonEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStripFa As System.Windows.Forms.MenuStrip
    Friend WithEvents NewToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItemFa1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PageSetupCalToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintCalPreviewToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintCalToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PageSetupDrawToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDrawPreviewToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDrawToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnTypeToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnTypeIPBToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ColumnTypeIPEToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnType2IPEToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnType3IPEToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ColumnTypePlateGirderBoxToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnTypePlateGirderIToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainStiffnerToolStripFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondaryStiffnerToolStripFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftAndRigthStiffnerToolStripFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TopAndBottomStiffnerToolStripFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BracingPlateToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemBracingLeftFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemBracingRightFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemBracingTopFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemBracingBottomFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemBGuideLineFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScaleDrawingToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale1Fa As System.Windows.Forms.ToolStripMenuItem

End Class
