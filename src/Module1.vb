''' <summary>
''' Holds the shared customer list and four small classes whose public fields supply fixed display
''' strings for states, regions, item types and customer sizes. The fields are instance fields with
''' initial values, so code must create an instance to read them, as frmMain_Load does before
''' building its sample customers.
''' </summary>
Module Module1

    ''' <summary>
    ''' Untyped ArrayList, so items come back as Object and must be cast to clsCustomer when read;
    ''' frmMain_Load fills it with four customers.
    ''' </summary>
    Public g_Customers As New ArrayList

    ''' <summary>
    ''' These are ordinary fields rather than constants, so each value is read through a New
    ''' instance and could be reassigned on that instance.
    ''' </summary>
    Public Class clsStateConstants

        Public AndhraPradesh As String = "Andhra Pradesh"
        Public Assam As String = "Assam"
        Public Bihar As String = "Bihar"
        Public Delhi As String = "Delhi"
        Public Haryana As String = "Haryana"
        Public HimachalPradesh As String = "Himachal Pradesh"
        Public JammuKashmir As String = "Jammu & Kashmir"
        Public Karnataka As String = "Karnataka"
        Public Kerala As String = "Kerala"
        Public Ladak As String = "Ladak"
        Public MadhyaPradesh As String = "Madhya Pradesh"
        Public Maharashtra As String = "Maharashtra"
        Public Orissa As String = "Orissa"
        Public Puducheri As String = "Puducheri"
        Public Punjab As String = "Punjab"
        Public Rajasthan As String = "Rajasthan"
        Public Tamilnadu As String = "Tamilnadu"
        Public Telangana As String = "Telangana"
        Public UttarPradesh As String = "Uttar Pradesh"
        Public WestBengal As String = "West Bengal"

    End Class

    ''' <summary>
    ''' Nothing here links a state to a region; the caller picks the pairing, e.g. frmMain_Load
    ''' pairs Tamilnadu with East.
    ''' </summary>
    Public Class clsStateRegions

        Public East As String = "East"
        Public West As String = "West"
        Public South As String = "South"
        Public North As String = "North"
        Public Central As String = "Central"

    End Class

    ''' <summary>
    ''' Several labels differ from their field names by a space, e.g. PenDrive holds "Pen Drive".
    ''' </summary>
    Public Class clsItemType

        Public DesktopComputer As String = "Desktop Computer"
        Public Fan As String = "Fan"
        Public HardDisk As String = "Hard Disk"
        Public Keyboard As String = "Keyboard"
        Public Laptop As String = "Laptop"
        Public Mobile As String = "Mobile"
        Public Monitor As String = "Monitor"
        Public Mouse As String = "Mouse"
        Public PenDrive As String = "Pen Drive"
        Public Printer As String = "Printer"
        Public Television As String = "Television"
        Public WashingMachine As String = "Washing Machine"

    End Class

    ''' <summary>
    ''' frmMain passes these size labels as a customer's CompanyType.
    ''' </summary>
    Public Class clsCustomerSizeType

        Public Huge As String = "Huge"
        Public Large As String = "Large"
        Public Medium As String = "Medium"
        Public Small As String = "Small"

    End Class

End Module
