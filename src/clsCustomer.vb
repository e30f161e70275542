''' <summary>
''' A customer as the screens share it through g_Customers. Every field is text, counts included,
''' and the screens fill them with no checks.
''' </summary>
Public Class clsCustomer

    Public CustomerName As String
    Public State As String
    Public Region As String
    Public GSTN As String
    Public PAN As String
    Public Branches As String
    Public Employees As String
    Public CompanyType As String

    ''' <summary>
    ''' Contact names only; the list exists from the moment the customer is made.
    ''' </summary>
    Public Contacts As New List(Of String)

End Class
