''' <summary>
''' Opened only from mainfrm's KitchenInventoryItemsToolStripMenuItem_Click, which no menu item is
''' wired to; it holds nothing yet.
''' </summary>
Public Class frmfooditems

End Class
