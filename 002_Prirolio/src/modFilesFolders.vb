' Holds the program's default folder names as shared module fields. All of them start empty except
' the submittal folder and the fixed layouts path. AssignDefFolders overwrites them from instance
' settings looked up by name, so any code that reads them before that call sees the initial
' values.
Imports CaltaBex

Module modFilesFolders
    Public defFolderSubm As String = "Submittals"
    Public defFolderRfq As String = ""
    Public defFolderRfi As String = ""
    Public defFolderProposal As String = ""
    Public defFolderChangeOrder As String = ""
    Public defFolderCmo As String = ""
    Public defFolderDigNotification As String = ""
    Public defFolderTasks As String = ""
    Public defFolderSetup As String = ""
    Public defFolderInvoices As String = ""
    ''' <summary>
    ''' AssignDefFolders does not set this field, so it keeps its empty initial value.
    ''' </summary>
    Public defFolderProcess As String = ""
    Public defFolderBudget As String = ""
    Public pathLayouts As String = "C:\ZenroVan\Layouts"
    Public Sub AssignDefFolders()
        defFolderProposal = GetInstanceSetting("Proposal Folder")
        defFolderDigNotification = GetInstanceSetting("Dig Notification Folder")
        defFolderCmo = GetInstanceSetting("Cost Model Folder")
        defFolderRfi = GetInstanceSetting("RFI Folder")
        defFolderRfq = GetInstanceSetting("RFQ Folder")
        defFolderSetup = GetInstanceSetting("Project Setup Folder")
        defFolderSubm = GetInstanceSetting("Submittal Folder")
        defFolderTasks = GetInstanceSetting("Task Folder")
        defFolderChangeOrder = GetInstanceSetting("Change Order Folder")
        defFolderInvoices = GetInstanceSetting("Billing Folder")
        defFolderBudget = GetInstanceSetting("Budget Folder")
    End Sub
End Module
