Partial Class BasePlate
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStripEn As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PageSetupCalToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintCalPreviewToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintCalToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PageSetupDrawToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDrawPreviewToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDrawToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnTypeToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnTypeIPBToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ColumnTypeIPEToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnType2IPEToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnType3IPEToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ColumnTypePlateGirderBoxToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnTypePlateGirderIToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StiffnerPlateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainStiffnerToolStripEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondaryStiffnerToolStripEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftAndRigthStiffnerToolStripEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TopAndBottomStiffnerToolStripEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BracingPlateToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemBracingLeftEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemBracingRightEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemBracingTopEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemBracingBottomEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemBGuideLineEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScaleDrawingToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale1En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale2En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale5En As System.Windows.Forms.ToolStripMenuItem
End Class
