' Declares the ribbon form's DevExpress document, tabbed-view and docking managers as WithEvents
' fields, so Handles clauses can subscribe to their events.
Partial Public Class frmMaster
	Inherits DevExpress.XtraBars.Ribbon.RibbonForm

	Public WithEvents documentManager As DevExpress.XtraBars.Docking2010.DocumentManager
	Public WithEvents tabbedView As DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView 'A container for documents
	Public WithEvents dockManager As DevExpress.XtraBars.Docking.DockManager

End Class
