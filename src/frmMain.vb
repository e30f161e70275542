''' <summary>
''' Main window that fills the shared customer list when it loads and opens the customer, contact
''' and invoice windows from its menu. Each menu handler creates a fresh form, waits in ShowDialog
''' until the user closes it, then disposes it. Load runs before the menu can be used, so the list
''' already holds four customers when any of those windows opens.
''' </summary>
Public Class frmMain
    Private Sub CompanyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CompanyToolStripMenuItem.Click

        Dim frmCustomer1 As New frmCustomer
        frmCustomer1.ShowDialog()
        ' A form shown with ShowDialog is only hidden when closed, so Dispose is what releases its
        ' window resources.
        frmCustomer1.Dispose()
        frmCustomer1 = Nothing

    End Sub

    Private Sub ContactsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContactsToolStripMenuItem.Click

        Dim frmContact1 As New frmContacts
        frmContact1.ShowDialog()
        frmContact1.Dispose()
        frmContact1 = Nothing

    End Sub

    Private Sub InvoiceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InvoiceToolStripMenuItem.Click

        Dim frmInvoice1 As New frmInvoice
        frmInvoice1.ShowDialog()
        frmInvoice1.Dispose()
        frmInvoice1 = Nothing

    End Sub

    ''' <summary>
    ''' Appends four sample customers to g_Customers without clearing it first, so each load of this
    ''' form adds another four.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' One variable is reused, but each CreateCustomer call returns a new object, so
        ' reassigning it leaves the customers already in the list unchanged.
        Dim customer1 As clsCustomer
        Dim state As New clsStateConstants
        Dim region As New clsStateRegions
        Dim size As New clsCustomerSizeType

        ' Branch and employee counts are passed as strings ("25", "500"), and the size label is
        ' chosen separately rather than derived from them.
        customer1 = CreateCustomer("ABB", state.Karnataka, region.South, "6789YTIUL9807", "DECPN7865O", "25", "500", size.Small)
        ' Contact names are added after creation because CreateCustomer sets only the
        ' single-valued fields.
        customer1.Contacts.Add("Meena")
        customer1.Contacts.Add("Lalita")
        customer1.Contacts.Add("Gopal")
        customer1.Contacts.Add("Vikram")

        g_Customers.Add(customer1)

        customer1 = CreateCustomer("BRICS", state.Delhi, region.North, "2876HYTR564J", "AQERT6894K", "75", "5000", size.Medium)
        customer1.Contacts.Add("Dinesh")
        customer1.Contacts.Add("Mohan")
        customer1.Contacts.Add("Rita")
        customer1.Contacts.Add("Prakash")
        customer1.Contacts.Add("Naveen")

        g_Customers.Add(customer1)

        customer1 = CreateCustomer("MSPL", state.Tamilnadu, region.East, "982345TRGH120K", "WERTS6544N", "150", "28000", size.Large)
        customer1.Contacts.Add("Sunil")
        customer1.Contacts.Add("Pooja")
        customer1.Contacts.Add("Rohan")
        customer1.Contacts.Add("Nikhil")
        customer1.Contacts.Add("Tarun")
        customer1.Contacts.Add("Salim")

        g_Customers.Add(customer1)

        customer1 = CreateCustomer("TATA", state.Maharashtra, region.West, "46719YTGVD0912L", "BBTCO0912A", "300", "155000", size.Huge)
        customer1.Contacts.Add("Alex")
        customer1.Contacts.Add("Manoj")
        customer1.Contacts.Add("Deepak")
        customer1.Contacts.Add("Basavaraj")

        g_Customers.Add(customer1)

    End Sub

    ''' <summary>
    ''' Copies the eight arguments into a new clsCustomer in order; since all are strings, swapping
    ''' two arguments such as GSTN and PAN still compiles.
    ''' </summary>
    Private Function CreateCustomer(ByVal sCustomerName As String, ByVal sState As String, ByVal sRegion As String, ByVal sGSTN As String, ByVal sPAN As String, ByVal sBranches As String, ByVal sEmployees As String, ByVal sCompanyType As String) As clsCustomer

        Dim customer1 As New clsCustomer

        customer1.CustomerName = sCustomerName
        customer1.State = sState
        customer1.Region = sRegion
        customer1.GSTN = sGSTN
        customer1.PAN = sPAN
        customer1.Branches = sBranches
        customer1.Employees = sEmployees
        customer1.CompanyType = sCompanyType

        Return customer1

    End Function

End Class
