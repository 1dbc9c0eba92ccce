Partial Public Class BeamColumnConnection14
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
    Friend WithEvents ScaleDrawingToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale1En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale2En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale3En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale4En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale5En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale6En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale8En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale10En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale15En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale20En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale25En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignCodeToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AISCToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IRANToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LRFDToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainToolStripEn As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButtonEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButtonEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButtonEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

End Class
