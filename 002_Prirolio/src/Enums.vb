' Enums the program's files compare with their stored Integer values.

''' <summary>costModelType of a cost model: 1 = project, 2 = change order (work order).</summary>
Public Enum CostModelEnums
    Project = 1
    WorkOrder = 2
End Enum

''' <summary>The same two cost-model types under the names ClsPrjCmo uses.</summary>
Public Enum prjType
    Projects = 1
    ChangeOrders = 2
End Enum

''' <summary>Entity ids of the lookup lists (entity table) passed to SetupEntity.</summary>
Public Enum EntityTypes
    IssMaStatus = 7
End Enum

''' <summary>What RunRFIReport does with the report.</summary>
Public Enum DevAction
    PREVIEW = 1
    EDIT = 2
    DESIGN = 3
End Enum

''' <summary>Values of modUsers.emailApplication (usersettings.EmailApplication): 1 = Outlook.</summary>
Public Enum EmailApp
    OUTLOOK = 1
    GMAIL = 2
    Mail = 2
    THUNDERBIRD = 3
End Enum

Public Enum ClientApp
    iOutlook = 1
    iThunderbird = 2
    icOutlook = 3
End Enum

Public Enum OfficeType
    Outlook = 1
    Web = 2
    Cpanel = 3
End Enum

''' <summary>Values of addcnph.AddCnPhTy.</summary>
Public Enum AddCnPhType
    DirectLine = 1
    Mobile = 2
    Fax = 3
End Enum
