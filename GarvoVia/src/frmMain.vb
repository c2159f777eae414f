''' <summary>
''' The MDI main window: the menu opens each screen inside it, and closing it ends the program.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Quick launch opens inside the frame as soon as the frame loads; the Quick Launch menu item
    ''' repeats these two steps to bring it back after it has been closed.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' frmQuickLaunch is the default instance that the other screens read lblFullName and
        ' lblCompanyName from; setting MdiParent before Show opens it inside this frame and not as
        ' a separate window.
        frmQuickLaunch.MdiParent = Me
        frmQuickLaunch.Show()
    End Sub

    ''' <summary>
    ''' Runs whether the window closes through Exit, which only calls Me.Close, or through its own
    ''' close box.
    ''' </summary>
    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmLogin.Close()
    End Sub

    ''' <summary>
    ''' Mono lays a ToolStripTextBox out zero pixels wide; a minimum width keeps the screens'
    ''' search boxes on their tool bars in sight.
    ''' </summary>
    Private Sub frmMain_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MdiChildActivate
        ' The event also fires when the last child closes, and ActiveMdiChild is then Nothing, so
        ' there is nothing to search.
        If ActiveMdiChild Is Nothing Then Exit Sub
        ' Only tool strips placed directly in the child's Controls are searched; a tool strip
        ' inside a panel or other container is passed over.
        For Each bar As ToolStrip In ActiveMdiChild.Controls.OfType(Of ToolStrip)()
            For Each box As ToolStripTextBox In bar.Items.OfType(Of ToolStripTextBox)()
                ' A height of 0 in MinimumSize sets no height limit, so only the width is held at
                ' 100 or more; setting the same value again on every activation changes nothing.
                box.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
            Next
        Next
    End Sub

    ''' <summary>
    ''' If quick launch was closed, the default instance is created afresh on this access; if it is
    ''' still open, the same object is shown and no second copy is made.
    ''' </summary>
    Private Sub QuickLaunchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuickLaunchToolStripMenuItem.Click
        frmQuickLaunch.MdiParent = Me
        frmQuickLaunch.Show()
    End Sub

    ''' <summary>
    ''' Every screen handler below follows this pattern on the form's default instance: MdiParent
    ''' first, then Show, so repeated clicks reuse one instance of each screen.
    ''' </summary>
    Private Sub StoreInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StoreInfoToolStripMenuItem.Click
        frmStoreInfo.MdiParent = Me
        frmStoreInfo.Show()
    End Sub

    Private Sub UserAccountsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserAccountsToolStripMenuItem.Click
        frmUserAccount.MdiParent = Me
        frmUserAccount.Show()
    End Sub

    ''' <summary>
    ''' Exit only closes this window; the FormClosed handler above does the rest.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub CustomersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersToolStripMenuItem.Click
        frmCustomers.MdiParent = Me
        frmCustomers.Show()
    End Sub

    Private Sub CustomerTypesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerTypesToolStripMenuItem.Click
        frmCustomerTypes.MdiParent = Me
        frmCustomerTypes.Show()
    End Sub

    Private Sub ItemsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemsToolStripMenuItem.Click
        frmItems.MdiParent = Me
        frmItems.Show()
    End Sub

    Private Sub ItemTypesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemTypesToolStripMenuItem.Click
        frmItemTypes.MdiParent = Me
        frmItemTypes.Show()
    End Sub

    ''' <summary>
    ''' frmManufacturerAdd and frmManufacturerEdit reload this default instance's
    ''' ManufacturerTableAdapter after they write, so this is the list they refresh.
    ''' </summary>
    Private Sub ManufacturersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManufacturersToolStripMenuItem.Click
        frmManufacturer.MdiParent = Me
        frmManufacturer.Show()
    End Sub

    Private Sub VendorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorsToolStripMenuItem.Click
        frmVendors.MdiParent = Me
        frmVendors.Show()
    End Sub

    Private Sub TaxGroupsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxGroupsToolStripMenuItem.Click
        frmTaxGroups.MdiParent = Me
        frmTaxGroups.Show()
    End Sub

    Private Sub SalesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesToolStripMenuItem.Click
        frmSales.MdiParent = Me
        frmSales.Show()
    End Sub

    Private Sub SalesReturnsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesReturnsToolStripMenuItem.Click
        frmSalesReturn.MdiParent = Me
        frmSalesReturn.Show()
    End Sub

    ''' <summary>
    ''' frmPurchaseEdit reloads this instance's PurchaseTableAdapter after its update.
    ''' </summary>
    Private Sub PurchasesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchasesToolStripMenuItem.Click
        frmPurchase.MdiParent = Me
        frmPurchase.Show()
    End Sub

    ''' <summary>
    ''' frmPurchaseOrderEdit reloads this instance's PurchaseOrderTableAdapter after its update.
    ''' </summary>
    Private Sub PurchaseOrdersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseOrdersToolStripMenuItem.Click
        frmPurchaseOrder.MdiParent = Me
        frmPurchaseOrder.Show()
    End Sub

    ''' <summary>
    ''' The purchase return add and edit screens both reload this instance's
    ''' PurchaseReturnTableAdapter after writing.
    ''' </summary>
    Private Sub PurchaseReturnsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseReturnsToolStripMenuItem.Click
        frmPurchaseReturn.MdiParent = Me
        frmPurchaseReturn.Show()
    End Sub

    Private Sub DamageStockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DamageStockToolStripMenuItem.Click
        frmDamageStock.MdiParent = Me
        frmDamageStock.Show()
    End Sub

    ''' <summary>
    ''' The report screens, from here down to profit and loss, open the same way as the data
    ''' screens.
    ''' </summary>
    Private Sub SalesReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesReportToolStripMenuItem.Click
        frmReportsSales.MdiParent = Me
        frmReportsSales.Show()
    End Sub

    Private Sub SalesReturnsReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesReturnsReportToolStripMenuItem.Click
        frmReportsSalesReturn.MdiParent = Me
        frmReportsSalesReturn.Show()
    End Sub

    Private Sub PurchasesReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchasesReportToolStripMenuItem.Click
        frmReportsPurchase.MdiParent = Me
        frmReportsPurchase.Show()
    End Sub

    Private Sub PurchaseReturnsReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseReturnsReportToolStripMenuItem.Click
        frmReportsPurchaseReturn.MdiParent = Me
        frmReportsPurchaseReturn.Show()
    End Sub

    Private Sub ItemsReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemsReportToolStripMenuItem.Click
        frmReportsItem.MdiParent = Me
        frmReportsItem.Show()
    End Sub

    Private Sub DamageStockReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DamageStockReportToolStripMenuItem.Click
        frmReportsDamageStock.MdiParent = Me
        frmReportsDamageStock.Show()
    End Sub

    Private Sub ProfitAndLossReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfitAndLossReportToolStripMenuItem.Click
        frmReportsProfitLoss.MdiParent = Me
        frmReportsProfitLoss.Show()
    End Sub

    ''' <summary>
    ''' Activation is shown modally and not made a child, since a form shown with ShowDialog cannot
    ''' be an MDI child; the menu waits until it closes.
    ''' </summary>
    Private Sub ActivateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateToolStripMenuItem.Click
        frmActivate.ShowDialog()
    End Sub

    Private Sub LicenceInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenceInfoToolStripMenuItem.Click
        ' License info opens as a child, but its Activate Now button opens frmActivate modally,
        ' just as the menu item above does.
        frmLicenseInfo.MdiParent = Me
        frmLicenseInfo.Show()
    End Sub

    Private Sub ValidateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValidateToolStripMenuItem.Click
        frmValidate.MdiParent = Me
        frmValidate.Show()
    End Sub
End Class
