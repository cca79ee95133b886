''' <summary>
''' Declares the frmAddressBookTree class, which has no members of its own here.
''' </summary>
Public Class frmAddressBookTree

End Class
